' Judges a pupil's button clicks against a fixed list of split words, each ending in the long
' vowel heard, aa or oo. Two counters pick the current word, lbTel3 for the aa words and lbTel5
' for the oo words. A button whose branch matches a counter writes the split word into that word's
' label as red text on aqua, shows the goed pictures and moves the counter on; any other click
' shows the fout pictures. lk2 and lk3 accept one set of counter values and lk4, lk5 and lk6 the
' other, so which button is right depends on the word. lb1x_Click judges the word in lb1x
' separately, on its own counters, and plays a clip.
Imports System.Data.SqlServerCe
Imports System.CodeDom.Compiler


Partial Public Class enkel_dubbel_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts the split where the long vowel is written with a double letter, as in "be - straal",
    ''' "ver - koop" and "ge - woon".
    ''' </summary>
    Private Sub lk2_Click(sender As System.Object, e As System.EventArgs) Handles lk2.Click
        ' lbTel3 (aa words) is tested before lbTel5 (oo words). lb1 and lb5 are written by both
        ' groups. If both counters match a branch, the aa word is filled in and the oo counter
        ' stays where it is.
        If lbTel3.Text = "1" Then
            ' The counter moves on only here, on a right answer, so the next click judges the next
            ' word. For example, with lbTel3 = "5", lb5 becomes "paard - je" and lbTel3 becomes
            ' "6", so the next click judges lb6 ("maan-den").
            lbTel3.Text = "2"
            ' The label written is always the one numbered like the counter value being judged, so
            ' lbTel3 = 1 fills lb1 and lbTel3 = 19 fills lb19.
            lb1.Text = "  be - straal     Ik hoor aa."
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            ' Each word picks goed1 or goed2, and goedx is shown for every right answer.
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
            ' After this word lbTel3 stands at 8, a value that no branch in lk2 to lk6 tests, so
            ' from then on these buttons judge only the oo word or show the error pictures.
            lb7.Text = "  huis - taak    Ik hoor aa."
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
            'aap
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            ' lb15 is also written by the oo branch for lbTel5 = 15 in lk4 to lk6 ("bo - ze"), so
            ' it shows whichever of the two words was accepted last.
            lb15.Text = "   aap - jes     Ik hoor aa."
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            ' This is the last aa word that lk2 and lk3 accept; at lbTel3 = 20 only lk4 to lk6 can
            ' be right. lb19 also receives "bo - men" from those handlers at lbTel5 = 19.
            lb19.Text = "   paal - tje    Ik hoor aa."
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            ' Worked through: with both counters at 1, the first click fills lb1 with be - straal
            ' and moves lbTel3 to 2. The second click finds no aa match at 2, so it fills lb1 with
            ' be - loof, overwriting the aa word, and moves lbTel5 to 2.
            lb1.Text = "    be - loof      Ik hoor oo."
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            ' lb3 also receives "na - men" from lk4 to lk6 at lbTel3 = 3, so the two words share
            ' one label.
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
            ' lb11 is shared with "da - gen", which lk4 to lk6 write at lbTel3 = 11.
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
            lbTel5.Text = "19"
            ' school-tje is the last oo word that lk2 and lk3 accept; from lbTel5 = 19 on, only
            ' lk4 to lk6 can be right for an oo word.
            lb18.Text = "  school-tje   Ik hoor oo."
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' A wrong answer changes no counter, so the same word stays current and the pupil can
            ' try again. Once a counter reaches "21", no handler here matches it, so every further
            ' click lands here.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same branches, texts and pictures as lk2_Click; a change to one must be made in both.
    ''' </summary>
    Private Sub lk3_Click(sender As System.Object, e As System.EventArgs) Handles lk3.Click
        ' Because lk2 and lk3 test the same values, either button is a right answer for these
        ' words, and a click that is wrong on one is wrong on the other.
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
            'aap
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            lb15.Text = "   aap - jes     Ik hoor aa."
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            lb19.Text = "   paal - tje    Ik hoor aa."
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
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
            lbTel5.Text = "19"
            lb18.Text = "  school-tje   Ik hoor oo."
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' This branch is reached whenever lbTel3 is outside 1, 5, 6, 7, 15, 19 and lbTel5 is
            ' outside 1, 3, 5, 11, 14, 18, so a word meant for lk4 to lk6 is refused here unless
            ' the other counter happens to match.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts the split after a single-letter long vowel, as in "na - men", "bo - ter" and "ro -
    ''' ver".
    ''' </summary>
    Private Sub lk4_Click(sender As System.Object, e As System.EventArgs) Handles lk4.Click
        ' The counter values in this group and in lk2/lk3 never overlap. For lbTel3 it is 3, 4, 9,
        ' 11, 12, 16, 20 here against 1, 5, 6, 7, 15, 19 there, and the same holds for lbTel5.
        ' Adding a value to both groups would accept that word with either button.
        If lbTel3.Text = "3" Then
            ' In order of lbTel3, the right buttons are lk2/lk3 at 1, lk4-lk6 at 3 and 4, lk2/lk3
            ' at 5, 6 and 7, lk4-lk6 at 9, 11 and 12, lk2/lk3 at 15, lk4-lk6 at 16, lk2/lk3 at 19
            ' and lk4-lk6 at 20. At 2, 8, 10, 13, 14, 17 and 18 no aa branch in any of the five
            ' handlers matches.
            lbTel3.Text = "4"
            lb3.Text = "  na   - men    Ik hoor aa."
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lb4.Text = "  sla   - pen    Ik hoor aa."
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            ' lb9 is written by both groups in this handler, "pa - len" here and "bo - ter" at
            ' lbTel5 = 9. With both counters at 9, the first click fills lb9 with pa - len and
            ' moves only lbTel3 to 10; since 10 matches no aa branch, the next click fills lb9
            ' with bo - ter and moves lbTel5 to 10.
            lbTel3.Text = "10"
            lb9.Text = "   pa   - len     Ik hoor aa."
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lb11.Text = "  da   - gen    Ik hoor aa."
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            ' lb12 is shared in the same way with "ho - ren", which is written at lbTel5 = 12.
            lb12.Text = "   ja   - ren    Ik hoor aa."
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            lb16.Text = "  kna - pen   Ik hoor aa."
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            ' This is the last aa word: lbTel3 becomes 21, which no branch in these five handlers
            ' tests, so from then on only lbTel5 decides what a click does.
            lb20.Text = "  dra - den   Ik hoor aa."
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            'Zonder
            lbTel5.Text = "9"
            ' 8 is the first lbTel5 value in this group; below it lk2 and lk3 take 1, 3 and 5,
            ' while 2, 4, 6 and 7 match no oo branch in any of the five handlers.
            lb8.Text = "   mo   - len     Ik hoor oo."
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            lb9.Text = "   bo   - ter     Ik hoor oo."
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            ' lb10 gets no aa word from these handlers, because lbTel3 = 10 matches none of them.
            lb10.Text = "   lo   - per     Ik hoor oo."
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            lb12.Text = "   ho   - ren     Ik hoor oo."
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            lb15.Text = "   bo   - ze     Ik hoor oo."
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            lb19.Text = "  bo   - men     Ik hoor oo."
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            ' lbTel5 becomes 21 here, past every oo value tested, so once lbTel3 is also at 21
            ' every click on lk2 to lk6 shows the error pictures.
            lb20.Text = "   ro   - ver     Ik hoor oo."
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same branches as lk4_Click; keep lk4, lk5 and lk6 in step.
    ''' </summary>
    Private Sub lk5_Click(sender As System.Object, e As System.EventArgs) Handles lk5.Click
        ' A right answer on lk5 has exactly the effect of the same answer on lk4 or lk6, so the
        ' three buttons are interchangeable for these words.
        If lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            lb3.Text = "  na   - men    Ik hoor aa."
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lb4.Text = "  sla   - pen    Ik hoor aa."
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            lb9.Text = "   pa   - len     Ik hoor aa."
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lb11.Text = "  da   - gen    Ik hoor aa."
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            lb12.Text = "   ja   - ren    Ik hoor aa."
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            lb16.Text = "  kna - pen   Ik hoor aa."
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            lb20.Text = "  dra - den   Ik hoor aa."
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            'Zonder
            lbTel5.Text = "9"
            lb8.Text = "   mo   - len     Ik hoor oo."
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            lb9.Text = "   bo   - ter     Ik hoor oo."
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            lb10.Text = "   lo   - per     Ik hoor oo."
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            lb12.Text = "   ho   - ren     Ik hoor oo."
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            lb15.Text = "   bo   - ze     Ik hoor oo."
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            lb19.Text = "  bo   - men     Ik hoor oo."
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            lb20.Text = "   ro   - ver     Ik hoor oo."
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' This branch is reached whenever lbTel3 is outside 3, 4, 9, 11, 12, 16, 20 and lbTel5
            ' is outside 8, 9, 10, 12, 15, 19, 20, so a word meant for lk2 or lk3 is refused here
            ' unless the other counter happens to match.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same branches as lk4_Click; keep lk4, lk5 and lk6 in step.
    ''' </summary>
    Private Sub lk6_Click(sender As System.Object, e As System.EventArgs) Handles lk6.Click
        ' The branches compare counter text as strings, so a counter holding stray spaces or a
        ' leading zero, such as "09", matches nothing and every click falls to the error branch.
        If lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            lb3.Text = "  na   - men    Ik hoor aa."
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lb4.Text = "  sla   - pen    Ik hoor aa."
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            lb9.Text = "   pa   - len     Ik hoor aa."
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lb11.Text = "  da   - gen    Ik hoor aa."
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            lb12.Text = "   ja   - ren    Ik hoor aa."
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            lb16.Text = "  kna - pen   Ik hoor aa."
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            lb20.Text = "  dra - den   Ik hoor aa."
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            'Zonder
            lbTel5.Text = "9"
            lb8.Text = "   mo   - len     Ik hoor oo."
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            lb9.Text = "   bo   - ter     Ik hoor oo."
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            lb10.Text = "   lo   - per     Ik hoor oo."
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            lb12.Text = "   ho   - ren     Ik hoor oo."
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            lb15.Text = "   bo   - ze     Ik hoor oo."
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            lb19.Text = "  bo   - men     Ik hoor oo."
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            lb20.Text = "   ro   - ver     Ik hoor oo."
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Judges lb1x on its own counters, lbTel2, lbTel4 and lbTel6, which the lk handlers here never
    ''' read or change. Unlike those handlers, it advances no counter and sets audio.URL.
    ''' </summary>
    Private Sub lb1x_Click(sender As System.Object, e As System.EventArgs) Handles lb1x.Click
        ' Once answered, lb1x holds the full answer text, so a repeat click shows raadx instead of
        ' replaying the clip or showing the error picture. These strings, spaces included, must
        ' equal the texts assigned below, or a repeat click falls through to the error branch.
        If lb1x.Text = "   wet - ten    Ik hoor e." Or lb1x.Text = "  be - straal   Ik hoor aa." Or lb1x.Text = "   be - loof     Ik hoor oo." Then
            ' On a repeat click only raadx is shown; lb1x keeps the text and colours from the
            ' first right click.
            raadx.Visible = True

        ElseIf lbTel2.Text = "2" And lb1x.Text = "wetten" Then
            ' Assigning URL loads the clip, and with the player's default autoStart it plays at
            ' once. The file is read from this absolute path, so it must exist there on the
            ' machine running the exercise.
            audio.URL = "C:\Cyrono-cd\Geluiden\krt.mp3"
            lb1x.Text = "   wet - ten    Ik hoor e."
            ' "wetten" gets its own colours, apart from the Aqua/Red used for the long-vowel
            ' words, and it plays a different clip from the two long-vowel branches.
            lb1x.BackColor = Color.Bisque
            lb1x.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" And lb1x.Text = "bestraal" Then
            ' "bestraal" and "beloof" play the same clip and use the same colours as the lk
            ' handlers. Only the answer text differs.
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            ' The same word, be - straal, is also accepted into lb1 by lk2 and lk3 at lbTel3 = 1,
            ' but that path reads lbTel3 and not lbTel4, so the two labels are judged
            ' independently.
            lb1x.Text = "  be - straal   Ik hoor aa."
            lb1x.BackColor = Color.Aqua
            lb1x.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "1" And lb1x.Text = "beloof" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lng.mp3"
            ' Likewise, be - loof goes into lb1 through lk2 and lk3 at lbTel5 = 1, while lbTel6
            ' governs only this label.
            lb1x.Text = "   be - loof     Ik hoor oo."
            lb1x.BackColor = Color.Aqua
            lb1x.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        Else
            ' This is reached when lb1x holds none of the three bare words or the matching counter
            ' is not on its value. lb1x is left unchanged, so another click is judged the same
            ' way.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
