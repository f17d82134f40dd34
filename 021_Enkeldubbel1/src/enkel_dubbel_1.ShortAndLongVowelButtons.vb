' Runs a click-driven drill in which each correct button press writes the next word into one of
' the labels lb1 to lb20 and advances a step counter stored as text in a label. The word is shown
' split into syllables and followed by the vowel heard. kk and lk share the counter lbTel1, while
' kk1, kk2, kk3 and lk1 test lbTel3 first and look at lbTel5 only when lbTel3 matches none of
' their branches. No counter value has a branch in both button kinds, so a press that matches
' nothing shows fout1 and foutx and changes no counter. kk-style entries are painted Bisque with
' purple text, lk-style entries Aqua with red.
Partial Public Class enkel_dubbel_1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Accepts the answer for the lbTel1 steps 2, 3, 5, 7, 8, 9, 14, 15, 16 and 18, each of which
    ''' shows a single-letter vowel (o, a or e). lk_Click owns the other lbTel1 steps from 1 to 20,
    ''' so together the two handlers cover every step from 1 through 20 exactly once.
    ''' </summary>
    Private Sub kk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kk.Click
        ' The counter is compared as exact text, so "2" matches but a value such as " 2" or "02"
        ' would reach the Else branch. Each branch both tests and rewrites the counter, so one
        ' click advances it by exactly one step at most.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            ' Example: with lbTel1 showing "2", a kk click sets it to "3" and fills lb2. The next
            ' step, "3", is also handled here, so two kk clicks in a row are correct at this
            ' point.
            lb2.Text = "   ton - nen     Ik hoor o."
            ' Bisque background and purple text mark a row answered with a kk-style button, as
            ' opposed to the Aqua and red used by lk_Click.
            lb2.BackColor = Color.Bisque

            lb2.ForeColor = Color.Purple

            ' Only this branch also writes into a label ahead of its own step: lb3 receives the
            ' plain word now, and the step "3" branch below replaces it with the split text and
            ' colours.
            lb3.Text = ("balken")
            ' Which of goed1 and goed2 appears is fixed per branch, and goedx is shown together
            ' with either one.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lb3.Text = "   bal - ken      Ik hoor a."
            lb3.BackColor = Color.Bisque

            lb3.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "5" Then
            ' Step 4 has no branch here: lbTel1 moves from 4 to 5 only through lk_Click, so a kk
            ' press at step 4 falls to the Else branch.
            lbTel1.Text = "6"
            lb5.Text = "   red - den     Ik hoor e."
            lb5.BackColor = Color.Bisque

            lb5.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lb7.Text = "    bal - len      Ik hoor a."
            lb7.BackColor = Color.Bisque

            lb7.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb8.Text = "   pot - ten      Ik hoor o."
            lb8.BackColor = Color.Bisque

            lb8.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            lb9.Text = "   zak - ken     Ik hoor a."
            lb9.BackColor = Color.Bisque

            lb9.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            ' Steps 10 to 13 belong to lk_Click, so lbTel1 reaches "14" only after four lk presses
            ' in a row.
            lbTel1.Text = "15"
            lb14.Text = "  stok - ken    Ik hoor o."
            lb14.BackColor = Color.Bisque

            lb14.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb15.Text = "  man - nen    Ik hoor a."
            lb15.BackColor = Color.Bisque

            lb15.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb16.Text = "  spel - den    Ik hoor e."
            lb16.BackColor = Color.Bisque

            lb16.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb18.Text = "   wet - ten     Ik hoor e."
            lb18.BackColor = Color.Bisque

            lb18.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Reached for any counter value no branch above owns, including "21" after the last
            ' word. The counter and labels are left unchanged, so the same step stays pending
            ' until the matching button is pressed.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Accepts the answer for the lbTel1 steps 1, 4, 6, 10, 11, 12, 13, 17, 19 and 20, each of
    ''' which shows a doubled vowel (oo, ee or aa). Step 1 exists only here, so if lbTel1 reads "1"
    ''' the first correct press is lk. Step 20 leaves lbTel1 at "21", which no branch in either
    ''' handler accepts.
    ''' </summary>
    Private Sub lk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lk.Click
        ' Example: with lbTel1 at "1", an lk click sets it to "2" and fills lb1. A second lk click
        ' then fails, because "2" belongs to kk_Click.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            lb1.Text = "   po   - ten     Ik hoor oo."
            ' Aqua background and red text set these entries apart from the Bisque and purple
            ' rows. A row keeps whichever colours the handler that last wrote it applied.
            lb1.BackColor = Color.Aqua

            lb1.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.Text = "  spe   - len    Ik hoor ee."
            lb4.BackColor = Color.Aqua

            lb4.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lb6.Text = "   za   - ken     Ik hoor aa."
            lb6.BackColor = Color.Aqua

            lb6.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "10" Then
            ' Four lk steps run back to back here (10 through 13), so after kk answers step 9 the
            ' learner must press lk four times.
            lbTel1.Text = "11"
            lb10.Text = "   mo   - len     Ik hoor oo."
            lb10.BackColor = Color.Aqua

            lb10.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            lb11.Text = "   ba   - len      Ik hoor aa."
            lb11.BackColor = Color.Aqua

            lb11.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb12.Text = "  sto   - ken    Ik hoor oo."
            lb12.BackColor = Color.Aqua

            lb12.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb13.Text = "  ma   - nen    Ik hoor aa."
            lb13.BackColor = Color.Aqua

            lb13.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb17.Text = "   re   - den     Ik hoor ee."
            lb17.BackColor = Color.Aqua

            lb17.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb19.Text = "   to   - nen     Ik hoor oo."
            lb19.BackColor = Color.Aqua

            lb19.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' Last entry of the lbTel1 list. Afterwards the counter reads "21" and every kk or lk
            ' press reaches an Else branch.
            lbTel1.Text = "21"
            lb20.Text = "  we    - ten    Ik hoor ee."
            lb20.BackColor = Color.Aqua

            lb20.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Same error display as kk_Click, and no counter moves.
            fout1.Visible = True
            foutx.Visible = True
        End If


    End Sub

    ''' <summary>
    ''' Serves two word lists with one ElseIf chain: lbTel3 steps 2, 8, 10, 13, 14, 17 and 18, then
    ''' lbTel5 steps 2, 4, 6, 7, 13, 16 and 17. kk2_Click and kk3_Click hold the same chain, so all
    ''' three buttons give the same result for the same counter values.
    ''' </summary>
    Private Sub kk1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kk1.Click
        ' Because the lbTel3 tests come first, an lbTel3 match wins even when lbTel5 also holds a
        ' value listed below. At most one counter advances per click.
        If lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            ' lb2 is also written by kk_Click and by the lbTel5 branch below. Whichever list
            ' advanced last decides the text and colours shown there.
            lb2.Text = "   knap - pe     Ik hoor a."
            lb2.BackColor = Color.Bisque

            lb2.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            lb8.Text = "   kan - nen     Ik hoor a."
            lb8.BackColor = Color.Bisque

            lb8.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lb10.Text = "    bal - len      Ik hoor a."
            lb10.BackColor = Color.Bisque

            lb10.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            lb13.Text = "    jas - sen      Ik hoor a."
            lb13.BackColor = Color.Bisque

            lb13.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            lb14.Text = "   bak - ker     Ik hoor a."
            lb14.BackColor = Color.Bisque

            lb14.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb17.Text = "  man - den    Ik hoor a."
            lb17.BackColor = Color.Bisque

            lb17.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            lb18.Text = "  vlag - gen    Ik hoor a."
            lb18.BackColor = Color.Bisque

            lb18.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            ' Reached only when lbTel3 holds none of the values tested above. Example: with lbTel3
            ' = "3" and lbTel5 = "2", every lbTel3 branch is skipped, then lbTel5 becomes "3" and
            ' "mos - sel" is written into lb2.
            lbTel5.Text = "3"
            lb2.Text = "   mos - sel     Ik hoor o."
            lb2.BackColor = Color.Bisque

            lb2.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            lb4.Text = "   bos - sen     Ik hoor o."
            lb4.BackColor = Color.Bisque

            lb4.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            lb6.Text = "   mol - len     Ik hoor o."
            lb6.BackColor = Color.Bisque

            lb6.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            lb7.Text = "   kop - pen     Ik hoor o."
            lb7.BackColor = Color.Bisque

            lb7.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            ' Steps 13, 16 and 17 of lbTel5 are completed by this chain. lk1_Click handles step 14
            ' between them and step 18 after them.
            lbTel5.Text = "14"
            lb13.Text = "   fop - pen     Ik hoor o."
            lb13.BackColor = Color.Bisque

            lb13.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            lb16.Text = "   be - ton     Ik hoor o."
            lb16.BackColor = Color.Bisque

            lb16.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            lb17.Text = "  bom - men   Ik hoor o."
            lb17.BackColor = Color.Bisque

            lb17.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        Else
            ' An error here means neither counter matched a branch of this chain. As in kk_Click,
            ' nothing advances and the press can be repeated with the other button kind.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same chain and outcomes as kk1_Click, branch for branch. A change to a word, step or colour
    ''' there has to be repeated here and in kk3_Click to keep the three buttons interchangeable.
    ''' </summary>
    Private Sub kk2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kk2.Click
        If lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            lb2.Text = "   knap - pe     Ik hoor a."
            lb2.BackColor = Color.Bisque

            lb2.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            lb8.Text = "   kan - nen     Ik hoor a."
            lb8.BackColor = Color.Bisque

            lb8.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lb10.Text = "    bal - len      Ik hoor a."
            lb10.BackColor = Color.Bisque

            lb10.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            lb13.Text = "    jas - sen      Ik hoor a."
            lb13.BackColor = Color.Bisque

            lb13.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            lb14.Text = "   bak - ker     Ik hoor a."
            lb14.BackColor = Color.Bisque

            lb14.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb17.Text = "  man - den    Ik hoor a."
            lb17.BackColor = Color.Bisque

            lb17.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            lb18.Text = "  vlag - gen    Ik hoor a."
            lb18.BackColor = Color.Bisque

            lb18.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lb2.Text = "   mos - sel     Ik hoor o."
            lb2.BackColor = Color.Bisque

            lb2.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            lb4.Text = "   bos - sen     Ik hoor o."
            lb4.BackColor = Color.Bisque

            lb4.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            lb6.Text = "   mol - len     Ik hoor o."
            lb6.BackColor = Color.Bisque

            lb6.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            lb7.Text = "   kop - pen     Ik hoor o."
            lb7.BackColor = Color.Bisque

            lb7.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            lb13.Text = "   fop - pen     Ik hoor o."
            lb13.BackColor = Color.Bisque

            lb13.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            lb16.Text = "   be - ton     Ik hoor o."
            lb16.BackColor = Color.Bisque

            lb16.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            lb17.Text = "  bom - men   Ik hoor o."
            lb17.BackColor = Color.Bisque

            lb17.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Third copy of the kk1_Click chain. Pressing this button at a given pair of lbTel3 and lbTel5
    ''' values has the same effect as pressing kk1 or kk2.
    ''' </summary>
    Private Sub kk3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kk3.Click
        If lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            lb2.Text = "   knap - pe     Ik hoor a."
            lb2.BackColor = Color.Bisque

            lb2.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            lb8.Text = "   kan - nen     Ik hoor a."
            lb8.BackColor = Color.Bisque

            lb8.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lb10.Text = "    bal - len      Ik hoor a."
            lb10.BackColor = Color.Bisque

            lb10.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            lb13.Text = "    jas - sen      Ik hoor a."
            lb13.BackColor = Color.Bisque

            lb13.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            lb14.Text = "   bak - ker     Ik hoor a."
            lb14.BackColor = Color.Bisque

            lb14.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb17.Text = "  man - den    Ik hoor a."
            lb17.BackColor = Color.Bisque

            lb17.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            lb18.Text = "  vlag - gen    Ik hoor a."
            lb18.BackColor = Color.Bisque

            lb18.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lb2.Text = "   mos - sel     Ik hoor o."
            lb2.BackColor = Color.Bisque

            lb2.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            lb4.Text = "   bos - sen     Ik hoor o."
            lb4.BackColor = Color.Bisque

            lb4.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            lb6.Text = "   mol - len     Ik hoor o."
            lb6.BackColor = Color.Bisque

            lb6.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            lb7.Text = "   kop - pen     Ik hoor o."
            lb7.BackColor = Color.Bisque

            lb7.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            lb13.Text = "   fop - pen     Ik hoor o."
            lb13.BackColor = Color.Bisque

            lb13.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            lb16.Text = "   be - ton     Ik hoor o."
            lb16.BackColor = Color.Bisque

            lb16.ForeColor = Color.Purple

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            lb17.Text = "  bom - men   Ik hoor o."
            lb17.BackColor = Color.Bisque

            lb17.ForeColor = Color.Purple

            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts the doubled-vowel answers: lbTel3 steps 1, 5, 6, 7, 15 and 19, then lbTel5 steps 1,
    ''' 3, 5, 11, 14 and 18, again testing lbTel3 first. None of these values appears for the same
    ''' counter in the kk1 chain, so each listed step has one correct button kind.
    ''' </summary>
    Private Sub lk1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lk1.Click
        ' Example: with lbTel3 = "1", a click sets it to "2" and writes lb1. The next lbTel3 step,
        ' "2", belongs to the kk1 chain.
        If lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            lb1.Text = "  be - straal     Ik hoor aa."
            lb1.BackColor = Color.Aqua

            lb1.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            lb5.Text = "  paard - je    Ik hoor aa."
            lb5.BackColor = Color.Aqua

            lb5.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            lb6.Text = "  maan-den   Ik hoor aa."
            lb6.BackColor = Color.Aqua

            lb6.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            lb7.Text = "  huis - taak    Ik hoor aa."
            lb7.BackColor = Color.Aqua

            lb7.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            lb15.Text = "   aap - jes     Ik hoor aa."
            lb15.BackColor = Color.Aqua

            lb15.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            ' Last lbTel3 step in this file. Once lbTel3 reads "20", no branch here or in the kk1
            ' chain matches it, so later presses are decided by lbTel5 alone.
            lbTel3.Text = "20"
            lb19.Text = "   paal - tje    Ik hoor aa."
            lb19.BackColor = Color.Aqua

            lb19.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "1" Then
            ' As in kk1_Click, lbTel5 is consulted only after every lbTel3 test fails. With lbTel3
            ' = "1" and lbTel5 = "1", a press advances lbTel3, not lbTel5.
            lbTel5.Text = "2"
            lb1.Text = "    be - loof      Ik hoor oo."
            lb1.BackColor = Color.Aqua

            lb1.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            lb3.Text = "  ver - koop    Ik hoor oo."
            lb3.BackColor = Color.Aqua

            lb3.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            lb5.Text = "  voor-deur   Ik hoor oo."
            lb5.BackColor = Color.Aqua

            lb5.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            lb11.Text = "  boom-pjes    Ik hoor oo."
            lb11.BackColor = Color.Aqua

            lb11.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            lb14.Text = "  ge - woon   Ik hoor oo."
            lb14.BackColor = Color.Aqua

            lb14.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            ' Highest lbTel5 step tested anywhere in this file, and it leaves lbTel5 at "19".
            lbTel5.Text = "19"
            lb18.Text = "  school-tje   Ik hoor oo."
            lb18.BackColor = Color.Aqua

            lb18.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Neither counter changes here, so the pending lbTel3 or lbTel5 step remains and a
            ' kk-style press can still complete it.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
