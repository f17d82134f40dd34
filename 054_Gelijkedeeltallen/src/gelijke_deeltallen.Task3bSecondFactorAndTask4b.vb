' Checks a pupil's typed answers in a series of division and multiplication exercises, with one
' TextChanged handler per answer box. Each handler reads the current step from the text of lbTel8
' and reacts only to the step values it lists. A correct entry colours the box LemonChiffon and
' shows a "goed" label plus goedx. A wrong non-empty entry colours the box SkyBlue, clears it,
' shows fout1b and foutx, and writes a hint into hulp4b or hulp1b. Steps rise in 40s, and the last
' digit picks the box: 1 for deler4b, 2 for quot4b, 3 for fac4b1 and 4 for fac3b2.
Imports System.Data.SqlServerCe
Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Expected second factor per step: 5 for steps 24, 64, 104 and 144; 3 for 184, 224 and 264; 4
   ''' for 304; and 6 for 334. On a wrong try, hulp4b is made visible and simply shows the expected
   ''' answer.
   ''' </summary>
   Private Sub fac3b2_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles fac3b2.TextChanged

      ' Both sides are compared as raw strings, so "05" or " 5" counts as wrong and gets cleared.
      ' The empty-text guard in the ElseIf keeps the clearing below from being judged as another
      ' wrong answer.
      If lbTel8.Text = "24" And fac3b2.Text = "5" Then
         fac3b2.BackColor = Color.LemonChiffon
         ' goedx and the "goed" labels are only ever set visible in these handlers, never hidden,
         ' so they stay shown after a later wrong try.
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "24" And fac3b2.Text <> "5" And fac3b2.Text <> "" Then
         fac3b2.BackColor = Color.SkyBlue
         ' Clearing the box raises TextChanged again with empty text. That nested call matches
         ' neither branch of any block, so nothing changes, and the SkyBlue colour stays until the
         ' next entry. The remaining blocks of the outer call then also see empty text and do
         ' nothing.
         fac3b2.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "5"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "64" And fac3b2.Text = "5" Then
         fac3b2.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "64" And fac3b2.Text <> "5" And fac3b2.Text <> "" Then
         fac3b2.BackColor = Color.SkyBlue
         fac3b2.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "5"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "104" And fac3b2.Text = "5" Then
         fac3b2.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "104" And fac3b2.Text <> "5" And fac3b2.Text <> "" Then
         fac3b2.BackColor = Color.SkyBlue
         fac3b2.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "5"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "144" And fac3b2.Text = "5" Then
         fac3b2.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "144" And fac3b2.Text <> "5" And fac3b2.Text <> "" Then
         fac3b2.BackColor = Color.SkyBlue
         fac3b2.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "5"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      ' From step 184 the expected value drops to 3, both in the answer check and in the hint put
      ' into hulp4b.
      If lbTel8.Text = "184" And fac3b2.Text = "3" Then
         fac3b2.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "184" And fac3b2.Text <> "3" And fac3b2.Text <> "" Then
         fac3b2.BackColor = Color.SkyBlue
         fac3b2.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "3"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "224" And fac3b2.Text = "3" Then
         fac3b2.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "224" And fac3b2.Text <> "3" And fac3b2.Text <> "" Then
         fac3b2.BackColor = Color.SkyBlue
         fac3b2.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "3"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "264" And fac3b2.Text = "3" Then
         fac3b2.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "264" And fac3b2.Text <> "3" And fac3b2.Text <> "" Then
         fac3b2.BackColor = Color.SkyBlue
         fac3b2.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "3"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      ' Steps 304 and 334 break the 40-step spacing and mark success with goed3b instead of
      ' goed2b; the error labels are still fout1b and foutx.
      If lbTel8.Text = "304" And fac3b2.Text = "4" Then
         fac3b2.BackColor = Color.LemonChiffon
         goed3b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "304" And fac3b2.Text <> "4" And fac3b2.Text <> "" Then
         fac3b2.BackColor = Color.SkyBlue
         fac3b2.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "4"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "334" And fac3b2.Text = "6" Then
         fac3b2.BackColor = Color.LemonChiffon
         goed3b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "334" And fac3b2.Text <> "6" And fac3b2.Text <> "" Then
         fac3b2.BackColor = Color.SkyBlue
         fac3b2.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "6"
         fout1b.Visible = True
         foutx.Visible = True
      End If

   End Sub

   ''' <summary>
   ''' Checks the divisor box at steps ending in 1. The expected divisor is 2, 4, 6 and 8 for steps
   ''' 31 to 151, then 4, 6 and 8 for steps 191 to 271. Unlike fac3b2, a wrong try does not reveal
   ''' the answer: it sets hulp1b's text to a hint that swaps the two numbers, and hulp1b's Visible
   ''' is not changed here.
   ''' </summary>
   Private Sub deler4b_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles deler4b.TextChanged

      If lbTel8.Text = "31" And deler4b.Text = "2" Then
         deler4b.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "31" And deler4b.Text <> "2" And deler4b.Text <> "" Then
         deler4b.BackColor = Color.SkyBlue
         deler4b.Text = ""
         ' Example at step 31: typing 3 clears the box, and the hint swaps 5 and 2, going from "5
         ' goes 2 times into the unknown" to "2 goes 5 times into it".
         hulp1b.Text = "I k   k e e r     o m : Eerst 5 in ...  =  2 keer Nu     2 in ...  =  5 keer"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "71" And deler4b.Text = "4" Then
         deler4b.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "71" And deler4b.Text <> "4" And deler4b.Text <> "" Then
         deler4b.BackColor = Color.SkyBlue
         deler4b.Text = ""
         hulp1b.Text = "I k   k e e r     o m : Eerst 5 in ...  =  4 keer Nu     4 in ...  =  5 keer"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "111" And deler4b.Text = "6" Then
         deler4b.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "111" And deler4b.Text <> "6" And deler4b.Text <> "" Then
         deler4b.BackColor = Color.SkyBlue
         deler4b.Text = ""
         hulp1b.Text = "I k   k e e r     o m : Eerst 5 in ...  =  6 keer Nu     6 in ...  =  5 keer"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "151" And deler4b.Text = "8" Then
         deler4b.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "151" And deler4b.Text <> "8" And deler4b.Text <> "" Then
         deler4b.BackColor = Color.SkyBlue
         deler4b.Text = ""
         hulp1b.Text = "I k   k e e r     o m : Eerst 5 in ...  =  8 keer Nu     8 in ...  =  5 keer"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      ' From step 191 the fixed number in the hint becomes 3 instead of 5, while the expected
      ' divisor restarts at 4.
      If lbTel8.Text = "191" And deler4b.Text = "4" Then
         deler4b.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "191" And deler4b.Text <> "4" And deler4b.Text <> "" Then
         deler4b.BackColor = Color.SkyBlue
         deler4b.Text = ""
         hulp1b.Text = "I k   k e e r     o m : Eerst 3 in ...  =  4 keer Nu     4 in ...  =  3 keer"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "231" And deler4b.Text = "6" Then
         deler4b.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "231" And deler4b.Text <> "6" And deler4b.Text <> "" Then
         deler4b.BackColor = Color.SkyBlue
         deler4b.Text = ""
         hulp1b.Text = "I k   k e e r     o m : Eerst 3 in ...  =  6 keer Nu     6 in ...  =  3 keer"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "271" And deler4b.Text = "8" Then
         deler4b.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "271" And deler4b.Text <> "8" And deler4b.Text <> "" Then
         deler4b.BackColor = Color.SkyBlue
         deler4b.Text = ""
         hulp1b.Text = "I k   k e e r     o m : Eerst 3 in ...  =  8 keer Nu     8 in ...  =  3 keer"
         fout1b.Visible = True
         foutx.Visible = True
      End If

   End Sub

   ''' <summary>
   ''' Checks the quotient box at steps ending in 2. The expected quotient is the number that the
   ''' deler4b hint at the step before swapped with the divisor: 5 for steps 32 to 152, then 3 for
   ''' steps 192 to 272. Feedback works as in fac3b2: hulp4b reveals the answer on a wrong try, and
   ''' goed2b shows on success.
   ''' </summary>
   Private Sub quot4b_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles quot4b.TextChanged

      If lbTel8.Text = "32" And quot4b.Text = "5" Then
         quot4b.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "32" And quot4b.Text <> "5" And quot4b.Text <> "" Then
         quot4b.BackColor = Color.SkyBlue
         quot4b.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "5"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "72" And quot4b.Text = "5" Then
         quot4b.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "72" And quot4b.Text <> "5" And quot4b.Text <> "" Then
         quot4b.BackColor = Color.SkyBlue
         quot4b.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "5"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "112" And quot4b.Text = "5" Then
         quot4b.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "112" And quot4b.Text <> "5" And quot4b.Text <> "" Then
         quot4b.BackColor = Color.SkyBlue
         quot4b.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "5"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "152" And quot4b.Text = "5" Then
         quot4b.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "152" And quot4b.Text <> "5" And quot4b.Text <> "" Then
         quot4b.BackColor = Color.SkyBlue
         quot4b.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "5"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      ' Step 192 follows step 191, where the divisor 4 was asked; here the quotient 3 is expected.
      If lbTel8.Text = "192" And quot4b.Text = "3" Then
         quot4b.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "192" And quot4b.Text <> "3" And quot4b.Text <> "" Then
         quot4b.BackColor = Color.SkyBlue
         quot4b.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "3"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "232" And quot4b.Text = "3" Then
         quot4b.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "232" And quot4b.Text <> "3" And quot4b.Text <> "" Then
         quot4b.BackColor = Color.SkyBlue
         quot4b.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "3"
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "272" And quot4b.Text = "3" Then
         quot4b.BackColor = Color.LemonChiffon
         goed2b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "272" And quot4b.Text <> "3" And quot4b.Text <> "" Then
         quot4b.BackColor = Color.SkyBlue
         quot4b.Text = ""
         hulp4b.Visible = True
         hulp4b.Text = "3"
         fout1b.Visible = True
         foutx.Visible = True
      End If

   End Sub

   ''' <summary>
   ''' Checks the factor box at steps ending in 3. It expects the same number that quot4b expected
   ''' one step earlier: 5 up to step 153, then 3 from step 193. A wrong try writes to hulp1b a hint
   ''' that turns the division back into a multiplication, using that block's divisor.
   ''' </summary>
   Private Sub fac4b1_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles fac4b1.TextChanged

      If lbTel8.Text = "33" And fac4b1.Text = "5" Then
         fac4b1.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "33" And fac4b1.Text <> "5" And fac4b1.Text <> "" Then
         fac4b1.BackColor = Color.SkyBlue
         fac4b1.Text = ""
         ' At step 33 the hint says 2 goes 5 times into the unknown, so 5 times 2 gives it. The 2
         ' is the divisor deler4b expected at step 31.
         hulp1b.Text = "  2  in  ...   =   5  keer,                  dus               5   keer  2    =    ..."
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "73" And fac4b1.Text = "5" Then
         fac4b1.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "73" And fac4b1.Text <> "5" And fac4b1.Text <> "" Then
         fac4b1.BackColor = Color.SkyBlue
         fac4b1.Text = ""
         hulp1b.Text = "  4  in  ...   =   5  keer,                  dus               5   keer  4    =    ..."
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "113" And fac4b1.Text = "5" Then
         fac4b1.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "113" And fac4b1.Text <> "5" And fac4b1.Text <> "" Then
         fac4b1.BackColor = Color.SkyBlue
         fac4b1.Text = ""
         hulp1b.Text = "  6  in  ...   =   5  keer,                  dus               5   keer  6    =    ..."
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "153" And fac4b1.Text = "5" Then
         fac4b1.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "153" And fac4b1.Text <> "5" And fac4b1.Text <> "" Then
         fac4b1.BackColor = Color.SkyBlue
         fac4b1.Text = ""
         hulp1b.Text = "  8  in  ...   =   5  keer,                  dus               5   keer  8    =    ..."
         fout1b.Visible = True
         foutx.Visible = True
      End If

      ' From step 193 the multiplier becomes 3, and the divisors in the hints restart at 4,
      ' matching steps 191 and 192.
      If lbTel8.Text = "193" And fac4b1.Text = "3" Then
         fac4b1.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "193" And fac4b1.Text <> "3" And fac4b1.Text <> "" Then
         fac4b1.BackColor = Color.SkyBlue
         fac4b1.Text = ""
         hulp1b.Text = "  4  in  ...   =   3  keer,                  dus               3   keer  4    =    ..."
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "233" And fac4b1.Text = "3" Then
         fac4b1.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "233" And fac4b1.Text <> "3" And fac4b1.Text <> "" Then
         fac4b1.BackColor = Color.SkyBlue
         fac4b1.Text = ""
         hulp1b.Text = "  6  in  ...   =   3  keer,                  dus               3   keer  6    =    ..."
         fout1b.Visible = True
         foutx.Visible = True
      End If

      If lbTel8.Text = "273" And fac4b1.Text = "3" Then
         fac4b1.BackColor = Color.LemonChiffon
         goed1b.Visible = True
         goedx.Visible = True
      ElseIf lbTel8.Text = "273" And fac4b1.Text <> "3" And fac4b1.Text <> "" Then
         fac4b1.BackColor = Color.SkyBlue
         fac4b1.Text = ""
         ' Step 273 is the last one handled here. For any lbTel8 value a handler does not list,
         ' that handler leaves the typed text, the box colour and all labels as they are.
         hulp1b.Text = "  8  in  ...   =   3  keer,                  dus               3   keer  8    =    ..."
         fout1b.Visible = True
         foutx.Visible = True
      End If

   End Sub

End Class
