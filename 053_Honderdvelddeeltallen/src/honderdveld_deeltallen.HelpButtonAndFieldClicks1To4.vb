' Runs a hundred-field division exercise in which the learner clicks the numbers 1 to 4 in the
' first row, and each click is judged against which of the four counter labels (lbTel1 to lbTel4)
' holds a value "1" to "4". The value in a counter, together with the counter chosen, fixes the
' divisor that applies. Each picture pic1 to pic4 serves as the "already clicked" flag for its
' number, so a second click gets a repeat message instead of being scored twice. The form field
' Totaal marks a ten (10, 20, 30, 40) for which some numbers must be blanked rather than scored.
' The help button shows a counting hint for the same counter and value.
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

#Region "TOEVOEGING : 000 000 000 000 HULP STRATEGi    ----    1 JUSTE OPTELSTRATEGIE"

#Region "btHulp_Click      --      HULP"

    ''' <summary>
    ''' Shows a counting hint in lbRaad5 that matches the active counter and its value. The four If
    ''' blocks run one after another, so when several counters are set the hint from the last
    ''' matching block (lbTel4 before lbTel3, and so on) is the one left on screen.
    ''' </summary>
    Private Sub btHulp_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles btHulp.Click

#Region "HULP ---- 1) HET MAAL getal 1_2_3_4   +   rakker tel1 conversie - toevoeging"

        '4 rakkers  000 000 000 000 nu in groupbox zoals bij MAAL

        If lbTel1.Text = "1" Or lbTel1.Text = "2" Or lbTel1.Text = "3" Or lbTel1.Text = "4" Or lbTel2.Text = "1" _
           Or lbTel2.Text = "2" Or lbTel2.Text = "3" Or lbTel2.Text = "4" Or lbTel3.Text = "1" _
           Or lbTel3.Text = "2" Or lbTel3.Text = "3" Or lbTel3.Text = "4" Or lbTel4.Text = "1" _
           Or lbTel4.Text = "2" Or lbTel4.Text = "3" Or lbTel4.Text = "4" Then
            ' Any counter holding 1 to 4 hides the help button, the earlier hint labels and the
            ' error mark, so only the new hint in lbRaad5 stays visible.
            btHulp.Visible = False : lbRaad0.Visible = False : lbRaad1.Visible = False : lbRaad2.Visible = False
            lbRaad3.Visible = False : lbRaad4.Visible = False : fout1.Visible = False
        End If

#End Region

#Region "HULP ---- 000 000 000 000    #########  JUIST TELSYSTEEM    #########"

        ' For lbTel1 the step is its value plus one. For example "3" gives counting by four: 4 - 8
        ' - 12.
        If lbTel1.Text = "1" Then  '  000 000 000 000 getal 1     
            lbRaad5.Visible = True : lbRaad5.Text = "  Ik   tel   per   twee :    2 - 4 - 6 - 8 - 10  ..."
        ElseIf lbTel1.Text = "2" Then  '  000 000 000 000 getal 2  
            lbRaad5.Visible = True : lbRaad5.Text = "  Ik   tel   per   drie :    3 - 6 - 9 - 12 - 15 ..."
        ElseIf lbTel1.Text = "3" Then  '  000 000 000 000 getal 3   
            lbRaad5.Visible = True : lbRaad5.Text = "  Ik   tel   per   vier :    4 - 8 - 12 - 16 - 20 ..."
        ElseIf lbTel1.Text = "4" Then  '  000 000 000 000 getal 4   
            lbRaad5.Visible = True : lbRaad5.Text = "  Ik   tel   per   vijf :     5 - 10 - 15 - 20 - 25 ..."
        End If

        ' For lbTel2 the step is its value plus five. For example "2" gives counting by seven.
        If lbTel2.Text = "1" Then  '  000 000 000 000 getal 1     
            lbRaad5.Visible = True : lbRaad5.Text = "  Ik    tel   per   zes :     6 - 12 - 18 - 24 -   ..."
        ElseIf lbTel2.Text = "2" Then  '  000 000 000 000 getal 2   
            lbRaad5.Visible = True : lbRaad5.Text = " Ik   tel  per  zeven :  7 - 14 - 21 - 28 -  ..."
        ElseIf lbTel2.Text = "3" Then  '  000 000 000 000 getal 3   
            lbRaad5.Visible = True : lbRaad5.Text = " Ik   tel   per   acht :     8 - 16 - 24 - 32 -  ..."
        ElseIf lbTel2.Text = "4" Then  '  000 000 000 000 getal 4   
            lbRaad5.Visible = True : lbRaad5.Text = " Ik  tel  per  negen :   9 - 18 - 27 - 36 -  ..."
        End If

        ' For lbTel3 the step is its value plus two. While lb2 has no text the hint counts plain
        ' multiples; otherwise it asks for one more than each multiple. For example "2" with lb2
        ' filled gives 1 more than 0 - 4 - 8.
        If lbTel3.Text = "1" And lb2.Text = Nothing Then  '  000 000 000 000 getal 1     
            lbRaad5.Visible = True : lbRaad5.Text = " Ik   tel   per   d r i e : 3 - 6 - 9 - 12 - 15 - ..."
        ElseIf lbTel3.Text = "1" Then '  000 000 000 000 getal 1
            lbRaad5.Visible = True : lbRaad5.Text = "Ik  doe   1 meer   dan  0 - 3 - 6 - 9 - 12 - ..."
        ElseIf lbTel3.Text = "2" And lb2.Text = Nothing Then  '  000 000 000 000 getal 2   
            lbRaad5.Visible = True : lbRaad5.Text = " Ik   tel   per   v i e r : 4 - 8 - 12 - 16 -  ..."
        ElseIf lbTel3.Text = "2" Then   '  000 000 000 000 getal 2 
            lbRaad5.Visible = True : lbRaad5.Text = "Ik  doe  1 meer  dan  0 - 4 - 8 - 12 - 16 - ..."
        ElseIf lbTel3.Text = "3" And lb2.Text = Nothing Then  '  000 000 000 000 getal 3   
            lbRaad5.Visible = True : lbRaad5.Text = "  Ik   tel   per   v i j f :    5 - 10 - 15 - 20 - ..."
        ElseIf lbTel3.Text = "3" Then   '  000 000 000 000 getal 3  
            lbRaad5.Visible = True : lbRaad5.Text = "Ik  doe  1 meer  dan  0 - 5 - 10 - 15 -  ..."
        ElseIf lbTel3.Text = "4" And lb2.Text = Nothing Then '  000 000 000 000 getal 4   
            lbRaad5.Visible = True : lbRaad5.Text = " Ik   tel   per    z e s : 6 - 12 - 18 - 24 - ..."
        ElseIf lbTel3.Text = "4" Then  '  000 000 000 000 getal 4   
            lbRaad5.Visible = True : lbRaad5.Text = "Ik  doe  1 meer  dan  0 - 6 - 12 - 18 - ..."
        End If

        ' For lbTel4 the step is its value plus six. This block is switched on lb1 rather than
        ' lb2, and the offset is three instead of one. For example "3" with lb1 filled gives 3
        ' more than 0 - 9 - 18.
        If lbTel4.Text = "1" And lb1.Text = Nothing Then  '  000 000 000 000 getal 1   
            lbRaad5.Visible = True : lbRaad5.Text = " Ik tel per  z e v e n :  7 - 14 - 21 - 28 -  ..."
        ElseIf lbTel4.Text = "1" Then  '  000 000 000 000 getal 1 
            lbRaad5.Visible = True : lbRaad5.Text = "Ik  doe  3 meer  dan  0 - 7 - 14 - 21  - ..."
        ElseIf lbTel4.Text = "2" And lb1.Text = Nothing Then  '  000 000 000 000 getal 2   
            lbRaad5.Visible = True : lbRaad5.Text = " Ik  tel  per   a c h t :    8 - 16 - 24 - 32 -  ..."
        ElseIf lbTel4.Text = "2" Then  '  000 000 000 000 getal 2 
            lbRaad5.Visible = True : lbRaad5.Text = "Ik  doe  3 meer  dan  0 - 8 - 16 - 24 - ..."
        ElseIf lbTel4.Text = "3" And lb1.Text = Nothing Then  '  000 000 000 000 getal 3  
            lbRaad5.Visible = True : lbRaad5.Text = "Ik tel per  n e g e n : 9 - 18 - 27 - 36 -  ..."
        ElseIf lbTel4.Text = "3" Then  '  000 000 000 000 getal 3
            lbRaad5.Visible = True : lbRaad5.Text = "Ik  doe  3 meer  dan  0 - 9 - 18 - 27 - ..."
        ElseIf lbTel4.Text = "4" And lb1.Text = Nothing Then  '  000 000 000 000 getal 4   
            lbRaad5.Visible = True : lbRaad5.Text = " Ik   tel   per   t i e n : 10 - 20 - 30 - 40 -  ..."
        ElseIf lbTel4.Text = "4" Then  '  000 000 000 000 getal 4  
            lbRaad5.Visible = True : lbRaad5.Text = "Ik  doe  3 meer  dan  0 - 10 - 20 - 30 - ..."
        End If

#End Region

    End Sub

#End Region

#Region "lb1_Click      --      1 JUSTE OPTELSTRATEGIE"

    ''' <summary>
    ''' Scores a click on number 1, which only counts as correct under counter lbTel3. The result is
    ''' always quotient 0 with remainder 1, because 1 is smaller than every divisor used here.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb1.Click

#Region "  000 000 000  xxx 1     1 RIJ en 1 KOLOM JUST = 1     "

        ' A blank field cannot be scored, so only the pic0 picture is shown.
        If lb1.Text = Nothing Then  '  xxx 000 000 getal 1
            pic0.Visible = True
            Exit Sub

        ElseIf (lbTel3.Text = "1" And pic1.Visible = True) Or (lbTel3.Text = "2" And pic1.Visible = True) _
           Or (lbTel3.Text = "3" And pic1.Visible = True) Or (lbTel3.Text = "4" And pic1.Visible = True) Then

            ' The number was already scored (pic1 visible). All feedback is cleared and the repeat
            ' message is shown, leaving the score marks untouched.
            lbKlik.Visible = True : goed1.Visible = False : goed2.Visible = False : pic0.Visible = False
            fout1.Visible = False : lbInfo1.Visible = False : lbInfo2.Visible = False : lbRaad0.Visible = False
            lbRaad1.Visible = False : lbRaad3.Visible = False : lbRaad4.Visible = False : btHulp.Visible = False
            lbRaad6.Visible = True : lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub

  #Region " 1)  xxx 000 000  getal 1             RIJ 1  = KOLOM 1   = 1 aftrekking met als verschil 0 en rest 1 "

        ElseIf lbTel3.Text = "1" And Totaal <> 10 And pic1.Visible = False Then

            ' The divisor is the lbTel3 value plus two. This branch uses divisor 3, and the other
            ' three branches use 4, 5 and 6. Each branch is skipped when Totaal equals its own
            ' value times ten, so with Totaal 10 this click falls through to the error branch.
            lb1.ForeColor = Color.Blue
            pic1.Visible = True : goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            lbKlik.Visible = True : fout1.Visible = False
            lbRaad2.Text = "1 : 3    =    0 en rest 1"
            goedx.Visible = True

  #End Region

#Region " 2)  xxx 000 000  getal 2             1  1  2  3 =  1 aftrekking met als verschil 0 en rest 1 "

        ElseIf lbTel3.Text = "2" And Totaal <> 20 And pic1.Visible = False Then
            ' Same scoring as the branch for "1", here with divisor 4, and skipped when Totaal is
            ' 20.
            lb1.ForeColor = Color.Blue
            pic1.Visible = True : goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            lbKlik.Visible = True : fout1.Visible = False
            lbRaad2.Text = "1 : 4    =    0 en rest 1"
            goedx.Visible = True

  #End Region

#Region " 3)  xxx 000 000  getal 3             1  1  2  3  4 =  1 aftrekking met als verschil 0 en rest 1 "

        ElseIf lbTel3.Text = "3" And Totaal <> 30 And pic1.Visible = False Then
            ' Divisor 5, skipped when Totaal is 30.
            lb1.ForeColor = Color.Blue
            pic1.Visible = True : goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            lbKlik.Visible = True : fout1.Visible = False
            lbRaad2.Text = "1 : 5    =    0 en rest 1"
            goedx.Visible = True

  #End Region

#Region " 4)  xxx 000 000  getal 4             1  1  2  3  4  5 = 1 aftrekking met als verschil 0 en rest 1 "

        ElseIf lbTel3.Text = "4" And Totaal <> 40 And pic1.Visible = False Then
            ' Divisor 6, skipped when Totaal is 40. Any other combination reaches the final Else,
            ' which shows the error marks fout1 and foutx.
            lb1.ForeColor = Color.Blue
            pic1.Visible = True : goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            lbKlik.Visible = True : fout1.Visible = False
            lbRaad2.Text = "1 : 6    =    0 en rest 1"
            goedx.Visible = True

  #End Region

#End Region

        Else : fout1.Visible = True : foutx.Visible = True : End If

    End Sub

#End Region

#Region "lb2_Click      --      2 JUSTE OPTELSTRATEGIE"

    ''' <summary>
    ''' Scores a click on number 2, which is only valid under lbTel1 "1" (divisor 2, so 2 : 2 = 1).
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb2.Click

#Region "  00 00 000 000  xxx 2 PTEL  2 RIJ en 1 KOLOM GAAT NIET"

        ' Unlike lb1 and lb4, a blank field here reveals lbRaad2 instead of pic0.
        If lb2.Text = Nothing Then
            lbRaad2.Visible = True
            Exit Sub

        ElseIf lbTel1.Text = "1" And pic2.Visible = True Then

            ' The repeat check comes before the Totaal test, so an already scored 2 always gets
            ' the repeat message.
            lbKlik.Visible = True : goed1.Visible = False : goed2.Visible = False : pic0.Visible = False
            fout1.Visible = False : lbRaad0.Visible = False : lbRaad1.Visible = False : lbRaad3.Visible = False
            lbRaad4.Visible = False : btHulp.Visible = False
            lbRaad6.Visible = True : lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub

        ElseIf Totaal = 10 And lbTel1.Text = "1" Then '  10   gaat niet
            ' With Totaal 10 the number 2 is not to be scored. Its text is removed and turned red,
            ' and lbInfo1 explains this. After this the field is blank, so later clicks stop at
            ' the first check. lb4_Click also reads this blank state.
            lb2.Text = Nothing : lb2.ForeColor = Color.Red : lbKlik.Visible = False : pic0.Visible = False
            lbInfo1.Visible = True : lbInfo2.Visible = False : lbRaad6.Visible = False : lbRaad2.Visible = False
            Exit Sub

  #Region " 1)  00 00 xxx 000  getal 2   --    2 rijen en 1 kolom GAAT NIET als TEL_1   1     getal 2   goed    "

        ElseIf lbTel1.Text = "1" And pic2.Visible = False Then  ' GOED getal 2 -- juist optellen
            ' Correct click: the number turns blue, pic2 marks it as done, and the division result
            ' is written to lbRaad2.
            lb2.ForeColor = Color.Blue
            pic2.Visible = True : goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            lbKlik.Visible = True : fout1.Visible = False
            lbRaad2.Text = "2 : 2    =    1"
            goedx.Visible = True

  #End Region

#End Region

        Else : fout1.Visible = True : foutx.Visible = True : End If

    End Sub

#End Region

#Region "lb3_Click      --      3 JUSTE OPTELSTRATEGIE"

    ''' <summary>
    ''' Scores a click on number 3. It is valid under lbTel1 "2" (3 : 3 = 1) and under any lbTel4
    ''' value (remainder 3). Under lbTel3 "1" it can only be blanked.
    ''' </summary>
    Private Sub lb3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb3.Click

#Region "  00 000 000 000  HULP 3 tel MET 1_1_2  EVEN VERZINNEN ???"

        ' As in lb2_Click, a blank field only reveals lbRaad2.
        If lb3.Text = Nothing Then
            lbRaad2.Visible = True
            Exit Sub

        ElseIf (lbTel1.Text = "2" And pic3.Visible = True) Or (lbTel4.Text = "1" And pic3.Visible = True) _
           Or (lbTel4.Text = "2" And pic3.Visible = True) Or (lbTel4.Text = "3" And pic3.Visible = True) _
           Or (lbTel4.Text = "4" And pic3.Visible = True) Then

            ' The repeat check covers lbTel1 "2" and every lbTel4 value, but not lbTel3.
            lbKlik.Visible = True : goed1.Visible = False : goed2.Visible = False : pic0.Visible = False
            fout1.Visible = False : lbRaad0.Visible = False : lbRaad1.Visible = False : lbRaad3.Visible = False
            lbRaad4.Visible = False : btHulp.Visible = False
            lbRaad6.Visible = True : lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub

        ElseIf Totaal = 20 And lbTel1.Text = "2" Then '  20   gaat niet
            ' With Totaal 20 under lbTel1 "2", the 3 is blanked and colored red, matching the
            ' blanking in lb2_Click.
            lb3.Text = Nothing : lb3.ForeColor = Color.Red : lbKlik.Visible = False : pic0.Visible = False
            lbInfo1.Visible = True : lbInfo2.Visible = False : lbRaad6.Visible = False : lbRaad2.Visible = False
            Exit Sub

  #Region " 1)  00 xxx 000 000  getal 3   --    3 rijen en 1 kolom als     2   1   1   goed      "

        ElseIf lbTel1.Text = "2" And pic3.Visible = False Then   ' GOED getal 3 -- PLUS  --
            ' Divisor is lbTel1 plus one, so 3, and 3 : 3 = 1.
            lb3.ForeColor = Color.Blue
            pic3.Visible = True : goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            lbKlik.Visible = True : fout1.Visible = False
            lbRaad2.Text = "3 : 3    =    1"
            goedx.Visible = True

  #End Region

        ElseIf Totaal = 10 And lbTel3.Text = "1" Then '    gaat niet
            ' Under lbTel3 "1" with Totaal 10, the 3 is blanked without a red color. This also
            ' hides the help button and the lbRaad5 hint.
            lb3.Text = Nothing
            lbKlik.Visible = False : pic0.Visible = False
            lbInfo1.Visible = True : lbInfo2.Visible = False : lbRaad5.Visible = False : lbRaad6.Visible = False
            lbRaad2.Visible = False : lbRaad0.Visible = False : fout1.Visible = False : btHulp.Visible = False

            Exit Sub

#Region " 2)  00 xxx 000 000  getal 3   --    3 rijen en 1 kolom als 1  1  1 niet    2   1    goed      "

        ElseIf lbTel4.Text = "1" And Totaal <> 10 And pic3.Visible = False Then   ' GOED getal 3 -- GAAT NIET  10 
            ' The divisor is the lbTel4 value plus six. Here "1" gives divisor 7, so 3 : 7 = 0
            ' remainder 3. Each lbTel4 branch is skipped when Totaal equals its value times ten.
            lb3.ForeColor = Color.Blue
            pic3.Visible = True : goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            lbKlik.Visible = True : fout1.Visible = False
            lbRaad2.Text = "3 : 7    =    0 en rest 3"
            goedx.Visible = True

  #End Region

#Region " 3)  00 xxx 000 000  getal 3   --    3 rijen en 1 kolom als 1  1  2  niet    2   2   goed      "

        ElseIf lbTel4.Text = "2" And Totaal <> 20 And pic3.Visible = False Then   ' GOED getal 3 -- GAAT NIET  20 
            ' lbTel4 "2" gives divisor 8. The branch is skipped when Totaal is 20.
            lb3.ForeColor = Color.Blue : pic3.Visible = True : lbKlik.Visible = True
            goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            fout1.Visible = False
            lbRaad2.Text = "3 : 8    =    0 en rest 3"
            goedx.Visible = True

  #End Region

#Region " 4)  00 xxx 000 000  getal 3   --    3 rijen en 1 kolom als 1  2  2 niet    2   2   goed      "

        ElseIf lbTel4.Text = "3" And Totaal <> 30 And pic3.Visible = False Then   ' GOED getal 3 -- GAAT NIET  30 
            ' lbTel4 "3" gives divisor 9. The branch is skipped when Totaal is 30.
            lb3.ForeColor = Color.Blue : pic3.Visible = True : lbKlik.Visible = True
            goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            fout1.Visible = False
            lbRaad2.Text = "3 : 9    =    0 en rest 3"
            goedx.Visible = True

  #End Region

#Region " 5)  00 xxx 000 000  getal 3   --    3 rijen en 1 kolom als 2  2  2 niet   2   2   goed      "

        ElseIf lbTel4.Text = "4" And Totaal <> 40 And pic3.Visible = False Then   ' GOED getal 3 -- GAAT NIET  40 
            ' lbTel4 "4" gives divisor 10. The branch is skipped when Totaal is 40. Anything
            ' unmatched ends in the error marks.
            lb3.ForeColor = Color.Blue : pic3.Visible = True : lbKlik.Visible = True
            goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            fout1.Visible = False
            lbRaad2.Text = "3 : 10    =    0 en rest 3"
            goedx.Visible = True

  #End Region

#End Region

        Else : fout1.Visible = True : foutx.Visible = True : End If

    End Sub

#End Region

#Region "lb4_Click      --      4 JUSTE OPTELSTRATEGIE"

    ''' <summary>
    ''' Scores a click on number 4. It is valid under lbTel1 "1" (4 : 2 = 2), lbTel1 "3" (4 : 4 = 1)
    ''' and lbTel3 "1" (4 : 3 = 1 remainder 1). The branches with a quotient of 2 or a remainder
    ''' report through goed2 and lbRaad4 instead of goed1 and lbRaad2.
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb4.Click

#Region "  0 000 000 000  xxx 4  PTEL    2 RIJ en 1 KOLOM GAAT NIET ALS TELL1   1_3    1_1_2   == GAAT NIET "

        ' A blank field only shows pic0 and exits.
        If lb4.Text = Nothing Then
            pic0.Visible = True
            Exit Sub

        ElseIf (lbTel1.Text = "1" And pic4.Visible = True) Or (lbTel1.Text = "3" And pic4.Visible = True) _
            Or (lbTel3.Text = "1" And pic4.Visible = True) Then

            ' The repeat check covers exactly the three counter states under which 4 can be
            ' scored.
            lbKlik.Visible = True : goed1.Visible = False : goed2.Visible = False : pic0.Visible = False
            fout1.Visible = False : lbRaad0.Visible = False : lbRaad1.Visible = False : lbRaad3.Visible = False
            lbRaad4.Visible = False : btHulp.Visible = False
            lbRaad6.Visible = True : lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub

        ElseIf Totaal = 10 And Not (lb2.Text = Nothing) And lbTel1.Text = "1" Then  'Gaat niet   1   000   000 000  getal 4 
            ' With Totaal 10 under lbTel1 "1", lb2 still has text, meaning the 2 has not been
            ' blanked yet in lb2_Click. The learner is told not to skip numbers, and lb4 keeps its
            ' text. This test must come before the next branch, which would otherwise blank the 4
            ' straight away.
            lbInfo2.Visible = True : lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbRaad0.Visible = False : lbRaad1.Visible = False
            lbRaad2.Visible = False : lbRaad3.Visible = False : lbRaad4.Visible = False
            lbRaad5.Visible = False : lbRaad6.Visible = False
            Exit Sub

        ElseIf Totaal = 10 And lbTel1.Text = "1" Then  'Gaat niet   1   000   000 000  getal 4 
            ' Once lb2 is blank, the 4 is blanked and colored red in the same way.
            lb4.Text = Nothing : lb4.ForeColor = Color.Red : lbKlik.Visible = False : pic0.Visible = False
            lbInfo1.Visible = True : lbInfo2.Visible = False : lbRaad6.Visible = False : lbRaad2.Visible = False
            Exit Sub

  #Region " 1)  0 xxx 000 000  getal 4   --  2 met  4 rijen en 1 kolom    4   2   goed      "

        ElseIf lbTel1.Text = "1" And pic4.Visible = False Then  ' GOED TELLEN getal 4 -- 4 rijen op getal 4    
            ' Divisor 2 gives quotient 2, so the result goes to lbRaad4 with goed2 instead of
            ' goed1.
            lb4.ForeColor = Color.Blue
            pic4.Visible = True : goed2.Visible = True : goed1.Visible = False
            pic0.Visible = False : lbKlik.Visible = True : fout1.Visible = False
            lbRaad4.Text = "4 : 2    =    2"
            goedx.Visible = True

  #End Region

#Region " 2)  0 xxx 000 000  getal 4   --  2 met  4 rijen en 1 kolom    4   4   goed     "

        ElseIf Totaal = 30 And lbTel1.Text = "3" Then  'Gaat niet   1   000   000 000  getal 4 
            ' With Totaal 30 under lbTel1 "3", the 4 is blanked and colored red instead of being
            ' scored.
            lb4.Text = Nothing : lb4.ForeColor = Color.Red : lbKlik.Visible = False : pic0.Visible = False
            lbInfo1.Visible = True : lbInfo2.Visible = False : lbRaad6.Visible = False : lbRaad2.Visible = False
            Exit Sub

        ElseIf lbTel1.Text = "3" And pic4.Visible = False Then  ' GOED TELLEN getal 4 -- 4 rijen op getal 4    
            ' Divisor is lbTel1 plus one, so 4, and 4 : 4 = 1.
            lb4.ForeColor = Color.Blue
            pic4.Visible = True : lbKlik.Visible = True
            goed1.Visible = True : goed2.Visible = False : pic0.Visible = False
            fout1.Visible = False
            lbRaad2.Text = "4 : 4    =    1"
            goedx.Visible = True

  #End Region

#Region " 3)  0 xxx 000 0000  getal 4   --  2 met  4 rijen en 1 kolom    4   2   goed      "

        ElseIf lbTel3.Text = "1" And Totaal <> 10 And pic4.Visible = False Then   ' GOED getal 4 -- GAAT NIET  10 
            ' Under lbTel3 "1" the divisor is 3, so 4 : 3 = 1 remainder 1. Because the quotient is
            ' not zero, goed2 and lbRaad4 are used. The branch is skipped when Totaal is 10.
            lb4.ForeColor = Color.Blue : pic4.Visible = True : lbKlik.Visible = True
            goed2.Visible = True : goed1.Visible = False : pic0.Visible = False
            fout1.Visible = False
            lbRaad4.Text = "4 : 3    =    1 en rest 1"
            goedx.Visible = True

  #End Region

#Region " 4)  0 xxx 000 0000   getal 4   --   2  00  000  2 10  getal 4   =   GAAT NIET   "

        ElseIf Totaal = 20 And lbTel3.Text = "2" Then   ' getal 4 gaat niet   2  00  000  2 10  getal 4  
            ' With Totaal 20 under lbTel3 "2", the 4 is blanked without a red color, and the help
            ' button and hints are hidden, as in the similar branch of lb3_Click.
            lb4.Text = Nothing : lbKlik.Visible = False : pic0.Visible = False
            lbInfo1.Visible = True : lbInfo2.Visible = False
            lbRaad5.Visible = False : lbRaad6.Visible = False : lbRaad2.Visible = False
            lbRaad0.Visible = False : fout1.Visible = False : btHulp.Visible = False
            Exit Sub

#End Region

#End Region
        Else : fout1.Visible = True : foutx.Visible = True : End If

    End Sub

#End Region

#End Region

End Class
