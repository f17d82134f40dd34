Imports WMPLib

Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ' === events-blk 1 =======================================================================================

    Private Sub fac1a1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac1a1.TextChanged

        '(p37)  ( x )   
        '      (  1  )  =      Hier: 1 keer 10 = 10
        '      ( 10  )
        '

        '   Reeks: 10   –   20   –   30   –   40   –   50   –   60  … 90
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer is   0
        '   * controle:   groep vanaf 10
        '   * Vraag: 1 keer 10 = 10

        If lbTel7.Text = "2" And fac1a1.Text = "1" Then
            ' This handler runs on every change of fac1a1, so each keystroke is judged at once.
            ' The codes here are 2, 42, 82, 122, 162, 202, 242, 282 and 312, all different, so at
            ' most one block acts per change. The check compares text, not numbers. For code 2 the
            ' text "1" is right, but " 1" or "01" is wrong and gets cleared.
            fac1a1.BackColor = Color.LemonChiffon
            ' A right answer sets LemonChiffon, which replaces a SkyBlue left over from an earlier
            ' wrong try.
            goed2a.Visible = True
            goedx.Visible = True
        Else
            ' The <> "" test is what stops the re-entry from the clear below being judged as
            ' another wrong answer. It also means that deleting an answer with backspace does
            ' nothing: the colour and any tick or cross stay as they were.
            If lbTel7.Text = "2" And fac1a1.Text <> "1" And fac1a1.Text <> "" Then
                fac1a1.BackColor = Color.SkyBlue
                ' Setting Text to empty re-enters this handler before the next lines run, because
                ' WinForms raises TextChanged for a change made in code. The re-entry sees empty
                ' text, which no block handles, so the box is cleared once. Then the hint and the
                ' cross below are set.
                fac1a1.Text = ""
                ' The hint names the expected factor: "1 keer 10" goes with the answer 1. If the
                ' value in the If changes, this text has to change with it. hulp1a.Visible is
                ' never set in this file, so the hint is seen only if the label is already
                ' visible.
                hulp1a.Text = "Ik deelde 1 keer 10 uit,  dus   ... x 10"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '--------------------------------------------------------------------------------------------

        '  Reeks: 110  –  120  –  130  –  140  –  150  …  180  –  190
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer    = 0
        '   * controle:   groep vanaf 110
        '   * Vraag: 2 keer 10 = 20
        '   * Antwoord     flink 11, kleiner 1, rest 0 handig   11
        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 11 + kleiner 1

        If lbTel7.Text = "42" And fac1a1.Text = "2" Then
            ' Code 42 expects 2. A wrong digit gives the hint "2 keer 10", so the answer and the
            ' hint change together.
            fac1a1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            ' With single-digit answers, a wrong first digit clears the box before a second digit
            ' can be typed. For code 42, typing "1" is wrong at once, so "12" can never be
            ' entered.
            If lbTel7.Text = "42" And fac1a1.Text <> "2" And fac1a1.Text <> "" Then
                fac1a1.BackColor = Color.SkyBlue
                fac1a1.Text = ""
                hulp1a.Text = "Ik deelde 2 keer 10 uit,  dus   ... x 10"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '--------------------------------------------------------------------------------------------

        '  Reeks: 200  –  210  –  220  –  230  ... 260  –  270  –  280
        '    Herhaal met deze bepaalde deler

        ' Hier:  Het delen door  10;         > Eindcijfer    = 0
        '   * controle:   groep vanaf 200
        '   * Vraag: 3 keer 10 = 30
        '   * Antwoord     flink 23,  kleiner 0, rest 3    handig   230
        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 23 + kleiner 0

        If lbTel7.Text = "82" And fac1a1.Text = "3" Then
            fac1a1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "82" And fac1a1.Text <> "3" And fac1a1.Text <> "" Then
                fac1a1.BackColor = Color.SkyBlue
                fac1a1.Text = ""
                hulp1a.Text = "Ik deelde 3 keer 10 uit,  dus   ... x 10"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '--------------------------------------------------------------------------------------------

        '  Reeks: 390  –  400  –  410  –  420  ... 450  –  460  –  470
        '    Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;                  > Eindcijfer     =  0
        '   * controle:   groep vanaf 390
        '   * Vraag: 4 keer 10 = 40
        '   * Antwoord     flink 37,    kleiner 1, rest 1    handig   370
        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 37 + kleiner 1

        If lbTel7.Text = "122" And fac1a1.Text = "4" Then
            fac1a1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "122" And fac1a1.Text <> "4" And fac1a1.Text <> "" Then
                fac1a1.BackColor = Color.SkyBlue
                fac1a1.Text = ""
                hulp1a.Text = "Ik deelde 4 keer 10 uit,  dus   ... x 10"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        ' === events-blk 2 ==================================================================================

        '  Reeks: 165  –  240  –  315  –  390  –  465
        '   Herhaal met deze bepaalde deler

        ' Hier; Het delen door  75;         > Eindcijfer     =  5
        '   * controle:   groep vanaf 165
        '   * 2 keer   .... x 75 = 150
        '   * Antwoord: flink 15, kleiner 0, rest 0  handig)  15     75 x 15 = 1125
        ' check   fbv   hand_delen.vb   Let op: flink 15 + kleiner 0

        If lbTel7.Text = "162" And fac1a1.Text = "2" Then
            ' From code 162 on, the hints use the divisors 6, 9, 6, 8 and 9 rather than 10. What
            ' the check depends on is the answer in the If together with its hint. For example,
            ' code 162 expects 2, and the hint says "2 keer 6".
            fac1a1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "162" And fac1a1.Text <> "2" And fac1a1.Text <> "" Then
                fac1a1.BackColor = Color.SkyBlue
                fac1a1.Text = ""
                hulp1a.Text = "Ik deelde 2 keer 6 uit,  dus   ... x 6"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '------------------------------------------------------------------------------------------------------

        '  Reeks: 375  –  450  –  525  –  600  –  675   - 750
        '   Herhaal met deze bepaalde deler

        ' Hier; Het delen door  75;         > Eindcijfer     =  5
        '   * controle:   groep vanaf 375
        '   * 5 keer   ... x 75 = 375
        '   * Antwoord: flink 45, kleiner 0, rest 0  handig)  45     75 x 45 = 3375
        ' check   fbv   hand_delen.vb   Let op: flink 45 + kleiner 0

        If lbTel7.Text = "202" And fac1a1.Text = "2" Then
            fac1a1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "202" And fac1a1.Text <> "2" And fac1a1.Text <> "" Then
                fac1a1.BackColor = Color.SkyBlue
                fac1a1.Text = ""
                hulp1a.Text = "Ik deelde 2 keer 9 uit,  dus   ... x 9"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '--------------------------------------------------------------

        '   Reeks: 225  –  300  –  375  –  450
        '   Herhaal met deze bepaalde deler

        ' Hier;  Het delen door  75;         > Eindcijfer     =  5
        '   * controle:   groep vanaf 225
        '   * 3 keer   ... x 75 = 225
        '   * Antwoord: flink 15, kleiner 0, rest 0  handig)  15     75 x 15 = 1125
        ' Nieuw1   fbv   hand_delen.vb   Let op: flink 15 + kleiner 0

        If lbTel7.Text = "242" And fac1a1.Text = "4" Then
            fac1a1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "242" And fac1a1.Text <> "4" And fac1a1.Text <> "" Then
                fac1a1.BackColor = Color.SkyBlue
                fac1a1.Text = ""
                hulp1a.Text = "Ik deelde 4 keer 6 uit,  dus   ... x 6"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '--------------------------------------------------------------

        '   Reeks: 600  –  675  –  750  –  825
        '   Herhaal met deze bepaalde deler

        ' Hier;  Het delen door  75;      > Eindcijfer     =  0
        '   * controle:   groep vanaf 600
        '   * 3 keer   ... x 75 = 225
        '   * Antwoord: flink 24, kleiner 0, rest 0  handig)  240     75 x 24 = 1800
        ' Nieuw1   fbv   hand_delen.vb   Let op: flink 24 + kleiner 0

        If lbTel7.Text = "282" And fac1a1.Text = "2" Then
            fac1a1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "282" And fac1a1.Text <> "2" And fac1a1.Text <> "" Then
                fac1a1.BackColor = Color.SkyBlue
                fac1a1.Text = ""
                hulp1a.Text = "Ik deelde 2 keer 8 uit,  dus   ... x 8"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '--------------------------------------------------------------

        '   Reeks: 900  –  975  –  1050  –  1125  - 1200
        '   Herhaal met deze bepaalde deler

        ' Hier;  Het delen door  75;         > Eindcijfer     =  0
        '   * controle:   groep vanaf 900
        '   * 4 keer   ... x 75 = 300
        '   * Antwoord: flink 24, kleiner 0, rest 0  handig   900     75 x 24 = 1900
        ' Nieuw1   fbv   hand_delen.vb   Let op: flink 24 + kleiner 0

        If lbTel7.Text = "312" And fac1a1.Text = "4" Then
            fac1a1.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "312" And fac1a1.Text <> "4" And fac1a1.Text <> "" Then
                fac1a1.BackColor = Color.SkyBlue
                fac1a1.Text = ""
                hulp1a.Text = "Ik deelde 4 keer 9 uit,  dus   ... x 9"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        ' === events-blk 3 ================================================================================

    End Sub

    ''' <summary>
    ''' This handler checks fac1a2 for the codes 3, 43, 83, 123, 163, 203, 243, 283 and 313. A right
    ''' answer here shows goed1a, while fac1a1 and deler2a show goed2a. A wrong one still shows
    ''' fout1a, the same cross the other two boxes use.
    ''' </summary>
    Private Sub fac1a2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac1a2.TextChanged

        '(p38)   ( 3 ) === uitkomsten hier altijd eindcijfer    0 =0 
        '      (  10  )    3  keer   10 is    30 (juist nul schrijven !!)
        '      ( 150  )   

        '   Reeks: 3   4   5   6   7
        '   check   fbv   hand_delen.vb    Let op: flink 3 + kleiner 0  handig   3
        '   Reeks: 13  14  15  16  17
        '   check   fbv   hand_delen.vb    Let op: flink 13 + kleiner 0 handig  130 - 120 = 10
        '   Reeks: 23  24  25  26  27
        '   check   fbv   hand_delen.vb    Let op: flink 23 + kleiner 0 handig  230 - 220 = 10
        '   Reeks:  43  44  45  46  57  48  49
        '   check   fbv   hand_delen.vb    Let op: flink 43 + kleiner  3  handig    430 - 420 = 10
        '   Reeks:  53  54  55  56  57  58  59
        '   check   fbv   hand_delen.vb    Let op: flink 53 + kleiner

        '  Reeks: 163  164  165  166  167  168  169  
        '    Herhaal met deze bepaalde deler

        'Hier: Het delen door  10;      > Eindcijfer     =  3  --> rest 3
        '   * controle:   groep vanaf 163
        '   * Vraag: 16 keer 1 rest 6 our 168 of 170
        '   * Antwoord 163   164   165  167  168  169    170  
        '               1     1    1    1    1    1     voor de rekensom *10

        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 16 + kleiner  6

        If lbTel7.Text = "3" And fac1a2.Text = "10" Then
            fac1a2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' The expected answer here is two characters. So "1" is left alone to let the pupil
            ' type "10" one digit at a time, and "0" is also not judged. Neither shows a tick or a
            ' cross. Any other first character, such as "2", is cleared at once. A second
            ' keystroke giving "11", "12" or "01" reaches this test and is judged wrong.
            If lbTel7.Text = "3" And fac1a2.Text <> "1" And fac1a2.Text <> "0" And fac1a2.Text <> "" Then
                fac1a2.BackColor = Color.SkyBlue
                ' The clear re-enters this handler with empty text, which matches no block. So
                ' hulp4a, fout1a and foutx are set only once per wrong answer.
                fac1a2.Text = ""
                ' hulp4a is made visible and given the expected answer itself, not a worded hint.
                ' The string must stay equal to the value tested in the If above.
                hulp4a.Visible = True
                hulp4a.Text = "10"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '-----------------------------------------------------------------------------------

        '  Reeks:  353   354   355  356  357  358  359
        '    Herhaal met deze bepaalde deler

        'Hier:  Het delen door  10;         > Eindcijfer     =  3  --> rest 3
        '   * controle:   groep vanaf 353
        '   * Vraag: 35 keer 1 rest 3 our 353  = 35 rest -5 of 37 rest 2
        '   * Antwoord 353, 354, 355, 356,  357  358  359    voor de rekensom *10  is Q  35 R3

        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 36    kleiner  3

        If lbTel7.Text = "43" And fac1a2.Text = "10" Then
            fac1a2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' Code 43 expects "10", with the same one-digit-at-a-time rule for "1" and "0" as code
            ' 3.
            If lbTel7.Text = "43" And fac1a2.Text <> "1" And fac1a2.Text <> "0" And fac1a2.Text <> "" Then
                fac1a2.BackColor = Color.SkyBlue
                fac1a2.Text = ""
                hulp4a.Visible = True
                hulp4a.Text = "10"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '----------------------------------------------------------------------------------------

        '  Reeks:  833   834   835  836  837  838  839
        '    Herhaal met deze bepaalde deler

        'Hier: Het delen door  10;         > Eindcijfer     =  3  --> rest 3
        '   * controle:   groep vanaf 833

        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 83    kleiner  3

        If lbTel7.Text = "83" And fac1a2.Text = "10" Then
            fac1a2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "83" And fac1a2.Text <> "1" And fac1a2.Text <> "0" And fac1a2.Text <> "" Then
                fac1a2.BackColor = Color.SkyBlue
                fac1a2.Text = ""
                hulp4a.Visible = True
                hulp4a.Text = "10"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '----------------------------------------------------------------------------------

        '  Reeks:  1233   1234   1235  1236  1237  1238  1239
        '    Herhaal met deze bepaalde deler

        'Hier: Het delen door  10;         > Eindcijfer     =  3  --> rest 3
        '   * controle:   groep vanaf 1233

        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 123    kleiner  3

        If lbTel7.Text = "123" And fac1a2.Text = "10" Then
            fac1a2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "123" And fac1a2.Text <> "1" And fac1a2.Text <> "0" And fac1a2.Text <> "" Then
                fac1a2.BackColor = Color.SkyBlue
                fac1a2.Text = ""
                hulp4a.Visible = True
                hulp4a.Text = "10"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '----------------------------------------------------------------------------------

        '  Reeks:  1633   1634   1635  1636  1637  1638  1639
        '    Herhaal met deze bepaalde deler

        'Hier: Het delen door  10;         > Eindcijfer     =  3  --> rest 3
        '   * controle:   groep vanaf 1633

        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 163    kleiner  3

        If lbTel7.Text = "163" And fac1a2.Text = "6" Then
            fac1a2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' From code 163 on, the answers are single digits: 6, 9, 6, 8 and 9. The "1" and "0"
            ' exemptions are dropped here, so every other non-empty text is wrong, including "1".
            If lbTel7.Text = "163" And fac1a2.Text <> "6" And fac1a2.Text <> "" Then
                fac1a2.BackColor = Color.SkyBlue
                fac1a2.Text = ""
                hulp4a.Visible = True
                hulp4a.Text = "6"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '------------------------------------------------------------------------------------------

        '  Reeks: 2033  2034  2035  … 2039
        '    Herhaal met deze bepaalde deler

        'Hier:  Het delen door  10;         > Eindcijfer     =  3  --> rest 3
        '   * controle:   groep vanaf 2033
        '   * Schatten: 203 – 10  = 193 3x :   * viertal  .2      
        '   * Let op:   rest   ... rest „     ……” verdubbelen
        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 203    kleiner  3

        If lbTel7.Text = "203" And fac1a2.Text = "9" Then
            ' Code 203 expects 9, and hulp4a shows "9" on a wrong answer.
            fac1a2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "203" And fac1a2.Text <> "9" And fac1a2.Text <> "" Then
                fac1a2.BackColor = Color.SkyBlue
                fac1a2.Text = ""
                hulp4a.Visible = True
                hulp4a.Text = "9"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '-------------------------------------------------------------------------------------------

        ' Reeks:  2433   2434   2435   2436  2437  2438  2439

        'Hier: Het delen door  10;         > Eindcijfer     =  3  --> rest 3
        '   * controle:   groep vanaf 2433
        '   * Schatten: 243 – 10  = 233 3x :   * viertal  .4      
        '   * Let op:   rest   ... rest „     ……” verdubbelen
        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 243    kleiner  3

        If lbTel7.Text = "243" And fac1a2.Text = "6" Then
            fac1a2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "243" And fac1a2.Text <> "6" And fac1a2.Text <> "" Then
                fac1a2.BackColor = Color.SkyBlue
                fac1a2.Text = ""
                hulp4a.Visible = True
                hulp4a.Text = "6"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '--------------------------------------------------------------------------------

        '  Reeks: 2833   2834   2835   ……  2839
        ' Herhaal met deze bepaalde deler

        'Hier: Het delen door  10;         > Eindcijfer     =  3  --> rest 3
        '   * controle:   groep vanaf 2833
        '   * Schatten: 283 – 10  = 273 3x :   * viertal  .8      
        '   * Let op:   rest   ... rest 6   4 vijftallen = 60  3 rest uit A  65
        '               rest 6   4 vijftallen = 60          aanvullen 
        '                                                  6 5 5    –      2  =  on
        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 283    kleiner  3

        If lbTel7.Text = "283" And fac1a2.Text = "8" Then
            fac1a2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "283" And fac1a2.Text <> "8" And fac1a2.Text <> "" Then
                fac1a2.BackColor = Color.SkyBlue
                fac1a2.Text = ""
                hulp4a.Visible = True
                hulp4a.Text = "8"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '------------------------------------------------------------------------------------------

        '   Reeks: 3133   3134   3135  3136 ……....  3139
        '    Herhaal met deze bepaalde deler

        'Hier: Het delen door  10;         > Eindcijfer     =  3  --> rest 3
        '   * controle:   groep vanaf 3133
        '   * Schatten: 313 – 10  = 303 3x :   * viertal  .9
        '   * Let op:   rest   ... rest 9 x 4 =  36 en 3 = 39 uit A
        ' Nieuw1   fbv   hand_delen.vb   Let op:   flink 313    kleiner  3

        If lbTel7.Text = "313" And fac1a2.Text = "9" Then
            fac1a2.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "313" And fac1a2.Text <> "9" And fac1a2.Text <> "" Then
                fac1a2.BackColor = Color.SkyBlue
                fac1a2.Text = ""
                hulp4a.Visible = True
                hulp4a.Text = "9"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        ' === events-blk 4 ================================================================================

    End Sub

    ''' <summary>
    ''' This handler checks the divisor box deler2a. Codes 11, 51, 91 and 131 expect "10". Codes
    ''' 171, 211, 251, 291 and 321 expect a single digit. A right answer shows goed2a, the same tick
    ''' fac1a1 uses.
    ''' </summary>
    Private Sub deler2a_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deler2a.TextChanged
        '(p39)   *              (    x    ) 

        '           ( 3  ) === uitkomst eindcijfer    0 =0 verborgen
        '  ( 10  )  3  keer   10 is    30

        '       Reeks: 20  30  40  50  60  70  80  90
        '   check   fbv   hand_delen.vb   Let op:  5 de uitkomst eindcijfer    0 >0

        '       Reeks: 110  120  130  140  150  160  170  180 …
        '   check   fbv   hand_delen.vb   Let op:  5 de uitkomst eindcijfer    0 >0

        '       Reeks: 2010  2020  2030 2040 2050 2060 2070 2080 2090   …… aanpassen !!

        ' Nieuw1   fbv   hand_delen.vb   Let op:  2 de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer


        '------------------------3_forte  11 ------------------------------


        '  Reeks: 100  –  110  –  120  –  130  ...  170  –  180  –  190
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer    = 0
        '   * controle:   groep vanaf  1100
        '   * Vraag: 1 keer 10 = 10
        '   * Antwoord     flink 10,       kleiner 0, rest 0 handig   10
        ' Nieuw1   fbv   hand_delen.vb   Let op:  2 de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer

        If lbTel7.Text = "11" And deler2a.Text = "10" Then
            deler2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            ' As with fac1a2, "1" and "0" are not judged, so "10" can be typed digit by digit.
            ' Everything else that is not "10" is cleared.
            If lbTel7.Text = "11" And deler2a.Text <> "1" And deler2a.Text <> "0" And deler2a.Text <> "" Then
                deler2a.BackColor = Color.SkyBlue
                deler2a.Text = ""
                ' The hint states the division and then its reverse. For codes 11, 51, 91 and 131
                ' its first number runs 1, 2, 3, 4, while the expected divisor stays 10. The
                ' spaces between the letters are display spacing only.
                hulp1a.Text = "I k   k e e r     o m : Eerst  ... :   1  =  10 Nu       ... : 10  =    1  "
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '--------------------------------------------------------------------------------------------

        '  Reeks: 500  –  510  –  520  –  530  ... 560 – 570  –  580  -590
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer     =  0
        '   * controle:   groep vanaf 500
        '   * Vraag: 5 keer 10 = 50
        '   * Antwoord     flink 10,    kleiner 0, rest 0 handig   10
        ' Nieuw1   fbv   hand_delen.vb   Let op:  3 de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer

        If lbTel7.Text = "51" And deler2a.Text = "10" Then
            deler2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "51" And deler2a.Text <> "1" And deler2a.Text <> "0" And deler2a.Text <> "" Then
                deler2a.BackColor = Color.SkyBlue
                deler2a.Text = ""
                hulp1a.Text = "I k   k e e r     o m : Eerst  ... :   2  =  10 Nu       ... : 10  =    2  "
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '--------------------------------------------------------------------------------------------

        '  Reeks: 800  –  810  –  820  –  830  ... 860– 870 –  880  -890
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer     =  0
        '   * controle:   groep vanaf 800
        '   * Vraag: 8 keer 10 = 80
        '   * Antwoord     flink 10,    kleiner 0, rest 0 handig   10
        ' Nieuw1   fbv   hand_delen.vb   Let op:   4   de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer

        If lbTel7.Text = "91" And deler2a.Text = "10" Then
            deler2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            ' Code 91 expects "10", and the hint's first number is 3.
            If lbTel7.Text = "91" And deler2a.Text <> "1" And deler2a.Text <> "0" And deler2a.Text <> "" Then
                deler2a.BackColor = Color.SkyBlue
                deler2a.Text = ""
                hulp1a.Text = "I k   k e e r     o m : Eerst  ... :   3  =  10 Nu       ... : 10  =    3  "
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '-------------------------------------------------------------------------------------------

        '  Reeks: 1310  –  1320  –  1330  –  1340  …  1370 -1380 - 1390
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer     =  0
        '   * controle:   groep vanaf 1310
        '   * Vraag: 13 keer 10 = 130
        '   * Antwoord     flink 10,    kleiner 0, rest 0 handig   10
        ' Nieuw1   fbv   hand_delen.vb   Let op:   5  de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer

        If lbTel7.Text = "131" And deler2a.Text = "10" Then
            deler2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "131" And deler2a.Text <> "1" And deler2a.Text <> "0" And deler2a.Text <> "" Then
                deler2a.BackColor = Color.SkyBlue
                deler2a.Text = ""
                hulp1a.Text = "I k   k e e r     o m : Eerst  ... :   4  =  10 Nu       ... : 10  =    4  "
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '-------------------------------------------------------------------------------------------

        '  Reeks: 1600  –  1610  –  1620  –  1630  …  1660- 1670  –  1680  -1690
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer     =  6
        '   * controle:   groep vanaf 1600
        '   * Vraag: 16 keer 10 = 160
        '   * Antwoord     flink 10,    kleiner 6, rest 0 handig   160
        ' Nieuw1   fbv   hand_delen.vb   Let op:  6 de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer

        If lbTel7.Text = "171" And deler2a.Text = "6" Then
            deler2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            ' From code 171 on, the expected divisor is one digit, and the hint shows that same
            ' divisor after "Nu ... :". For example, code 171 expects 6 and the hint reads ": 6 =
            ' 2".
            If lbTel7.Text = "171" And deler2a.Text <> "6" And deler2a.Text <> "" Then
                deler2a.BackColor = Color.SkyBlue
                deler2a.Text = ""
                hulp1a.Text = "I k   k e e r     o m :   Eerst    ... : 2   =   6    Nu       ... : 6   =   2  "
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '-------------------------------------------------------------------------------------------

        '  Reeks: 2010  –  2020  –  2030  –  2040  …  2060 -2070 - 2080 - 2090
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer     =  9
        '   * controle:   groep vanaf 2010
        '   * Vraag:   201 keer 10 = 2010
        '   * Antwoord     flink 10,    kleiner 9, rest 0 handig   2010
        ' Nieuw1   fbv   hand_delen.vb   Let op:  9 de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer

        If lbTel7.Text = "211" And deler2a.Text = "9" Then
            deler2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "211" And deler2a.Text <> "9" And deler2a.Text <> "" Then
                deler2a.BackColor = Color.SkyBlue
                deler2a.Text = ""
                hulp1a.Text = "I k   k e e r     o m :   Eerst    ... : 2   =   9    Nu       ... : 9   =   2  "
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '-------------------------------------------------------------------------------------------

        '  Reeks: 2410  –  2420  –  2430  –  2440  …  2460 -2470 - 2480 - 2490
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer     =  6
        '   * controle:   groep vanaf 2410
        '   * Vraag:   241 keer 10 = 2410
        '   * Antwoord     flink 10,    kleiner 6, rest 0 handig   2410
        ' Nieuw1   fbv   hand_delen.vb   Let op:  6 de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer

        If lbTel7.Text = "251" And deler2a.Text = "6" Then
            deler2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "251" And deler2a.Text <> "6" And deler2a.Text <> "" Then
                deler2a.BackColor = Color.SkyBlue
                deler2a.Text = ""
                hulp1a.Text = "I k   k e e r     o m :   Eerst    ... : 4   =   6    Nu       ... : 6   =   4  "
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '-------------------------------------------------------------------------------------------

        '  Reeks: 2910  –  2920  –  2930  –  2940  …  2960- 2970  –  2980   - 2990
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer     =  8
        '   * controle:   groep vanaf 2910
        ' * Vraag:   291 keer 10 = 2910
        '   * Antwoord     flink 10,    kleiner 8, rest 0 handig   2910
        ' Nieuw1   fbv   hand_delen.vb   Let op:   8 de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer

        If lbTel7.Text = "291" And deler2a.Text = "8" Then
            deler2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "291" And deler2a.Text <> "8" And deler2a.Text <> "" Then
                deler2a.BackColor = Color.SkyBlue
                deler2a.Text = ""
                ' Joining the two literals with & gives one line of text, just like the single
                ' literals in the other hints. No separator is added beyond the spaces inside the
                ' literals.
                hulp1a.Text = "I k   k e e r     o m : Eerst    ... : 2   =   8  " & "Nu        ... : 8   =   2  "
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        '-------------------------------------------------------------------------------------------

        '  Reeks: 3210  –  3220  –  3230  –  3240 …  3260- 3270 –  3180   - 3190
        '   Herhaal met deze bepaalde deler

        ' Hier: Het delen door  10;         > Eindcijfer     =  9
        '   * controle:   groep vanaf 3210
        ' * Vraag:   321 keer 10 = 3210
        '   * Antwoord     flink 10,    kleiner 9, rest 0 handig   3210
        ' Nieuw1   fbv   hand_delen.vb   Let op:    9 de uitkomst eindcijfer    0 >0   … vanaf 2 de cijfer

        If lbTel7.Text = "321" And deler2a.Text = "9" Then
            ' Code 321 expects 9, and the hint reads ": 9 = 4".
            deler2a.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        Else
            If lbTel7.Text = "321" And deler2a.Text <> "9" And deler2a.Text <> "" Then
                deler2a.BackColor = Color.SkyBlue
                deler2a.Text = ""
                hulp1a.Text = "I k   k e e r     o m : Eerst    ... : 4   =   9  " & "Nu       ... : 9   =   4"
                fout1a.Visible = True
                foutx.Visible = True
            End If
        End If

        ' === events-blk 5 ================================================================================

    End Sub

End Class
