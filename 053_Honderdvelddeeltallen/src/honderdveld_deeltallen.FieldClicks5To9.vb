' Handles clicks on cells 5 to 9 of the number grid during division rounds. Each handler reads the
' counters lbTel1 to lbTel4, which hold the round number as text, together with the shared Totaal.
' From these it picks one outcome: a hint for a blank cell, a repeat message, a skip warning,
' blanking the cell once a round's target is met, an accepted answer with its worked division, or
' a mistake. An accepted cell turns blue and shows its picN. That picN visibility is the per-cell
' state the repeat test reads, and one picN serves every round that accepts that cell. Counter
' value n always goes with a Totaal target of n × 10.
Imports System.Data.SqlServerCe

Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler for 5. The ElseIf chain is tested top to bottom and only the first matching
    ''' branch runs, so branch order decides what a click means. The repeat test sits above every
    ''' acceptance branch, so a second click on an accepted number gets a hint instead of another
    ''' mark.
    ''' </summary>
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click

        ' A cleared cell has empty text, so every later click on it lands here and only shows
        ' pic0.
        If lb5.Text = "" Then
            pic0.Visible = True
        ElseIf lbTel1.Text = "4" And pic5.Visible = True Or lbTel3.Text = "2" And pic5.Visible = True Then
            ' 5 is accepted only under lbTel1 "4" and lbTel3 "2", so a visible pic5 counts as a
            ' repeat only in those two states. And binds tighter than Or, so each state is paired
            ' with its own pic5 test. The reset below hides the marks from the last click and
            ' brings back lbKlik, as in every repeat branch here.
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False

            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False

            lbRaad6.Visible = True
            lbRaad2.Visible = True
            ' lbRaad2 also holds the equation of the goed1 branches, so this hint replaces any
            ' equation shown there.
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal = "40" And lbTel1.Text = "4" Then
            ' This test comes before the lbTel1 "4" acceptance, so once Totaal reaches "40" in the
            ' divide-by-5 round a click on 5 blanks it instead of scoring. Every cell blanked in
            ' this file is a multiple of its round's divisor; here 5 = 1 × 5.
            lb5.Text = ""
            ' The colour is set together with empty text, so it only shows if the label gets text
            ' again.
            lb5.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            ' Each blanking branch hides lbInfo2, so a skip warning left by an earlier click
            ' disappears here.
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False


        ElseIf lbTel1.Text = "4" And pic5.Visible = False Then

            ' This branch is only reached with Totaal other than "40", because the branch above
            ' takes that case. A hidden pic5 means 5 was not yet accepted in any round.
            lb5.ForeColor = Color.Blue
            pic5.Visible = True
            lbKlik.Visible = True
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            ' In every branch here goed1 goes with an equation in lbRaad2 and goed2 with one in
            ' lbRaad4; keep those pairs together.
            lbRaad2.Text = "5 : 5    =    1"
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" And Totaal <> "20" And pic5.Visible = False Then

            ' The lbTel3 acceptance branches keep the round target out with Totaal <> "20" in the
            ' test itself rather than by order. Without that guard 5 could still score after the
            ' target is met.
            lb5.ForeColor = Color.Blue
            pic5.Visible = True
            lbKlik.Visible = True
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            ' In the lbTel3 branches the divisor is the counter plus two and each accepted number
            ' leaves remainder 1: counter "2" gives 5 = 1 × 4 + 1 and 9 = 2 × 4 + 1.
            lbRaad4.Text = "5 : 4    =    1 en rest 1"
            goedx.Visible = True

        ElseIf Totaal = "30" And lbTel3.Text = "3" Then
            ' The divisor is 5 under lbTel3 "3", and 5 leaves rest 0, so at Totaal "30" it is
            ' blanked rather than accepted.
            lb5.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False


            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
        Else : fout1.Visible = True
            ' Worked case: with lbTel1 "1" (divide by 2) and no other counter at a tested value,
            ' no branch matches because 5 : 2 leaves rest 1, so the click counts as a mistake.
            foutx.Visible = True


        End If

    End Sub


    ''' <summary>
    ''' Click handler for 6. It is accepted under lbTel1 "1" and "2", lbTel2 "1" and lbTel3 "3". It
    ''' is blanked at the target of lbTel1 "1" and "2", lbTel2 "1" and lbTel3 "1" and "4". The
    ''' single pic6 flag serves all of these rounds.
    ''' </summary>
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click

        If lb6.Text = "" Then
            pic0.Visible = True
        ElseIf lbTel1.Text = "1" And pic6.Visible = True Or lbTel1.Text = "2" And pic6.Visible = True Or lbTel2.Text = "1" And pic6.Visible = True Or lbTel3.Text = "3" And pic6.Visible = True Then
            ' Four states accept 6, so the repeat test pairs pic6 with each of them.
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False

            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False

            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal = "10" And lb4.Text <> "" And lbTel1.Text = "1" Or Totaal = "20" And lb3.Text <> "" And lbTel1.Text = "2" Or Totaal = "10" And lb3.Text <> "" And lbTel3.Text = "1" Then
            ' Each term pairs a met target with the smaller multiple of the divisor that still has
            ' text: 4 under lbTel1 "1" (divisor 2), 3 under lbTel1 "2" (divisor 3) and 3 under
            ' lbTel3 "1" (divisor 3). So a finished round is cleared in order. With Totaal "10",
            ' lbTel1 "1" and lb4 still "4", the player is warned. Only after 4 is blanked does the
            ' same click reach the next branch and blank 6. Nothing is scored here and the goed
            ' and fout marks are left as they were.
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False

        ElseIf Totaal = "10" And lbTel1.Text = "1" Then
            ' This test comes before the lbTel1 "1" acceptance, so at Totaal "10" a click on 6
            ' blanks it rather than scoring.
            lb6.Text = ""
            lb6.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel1.Text = "1" And pic6.Visible = False Then

            lb6.ForeColor = Color.Blue
            pic6.Visible = True
            lbKlik.Visible = True
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            ' In the lbTel1 branches the divisor is the counter plus one (1 → 2, 2 → 3, 3 → 4, 4 →
            ' 5) and the number divides without remainder.
            lbRaad2.Text = "6 : 2    =    3"
            goedx.Visible = True

        ElseIf Totaal = "20" And lbTel1.Text = "2" Then

            ' At Totaal "20" the divide-by-3 round is done. This is reached only when lb3 is
            ' already blank, since the skip test above catches the other case.
            lb6.Text = ""
            lb6.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel1.Text = "2" And pic6.Visible = False Then

            lb6.ForeColor = Color.Blue
            pic6.Visible = True
            lbKlik.Visible = True
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad4.Text = "6 : 3    =    2"
            goedx.Visible = True

        ElseIf Totaal = "10" And lbTel2.Text = "1" Then

            ' 6 is the first multiple of 6, so no skip test guards this blanking. The same holds
            ' for every blanking where the cell equals the round's divisor, such as 7 under lbTel2
            ' "2" or 8 under lbTel4 "2".
            lb6.Text = ""
            lb6.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel2.Text = "1" And pic6.Visible = False Then

            lb6.ForeColor = Color.Blue
            pic6.Visible = True
            lbKlik.Visible = True
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            ' In the lbTel2 branches the divisor is the counter plus five and the number is
            ' divided by itself: counter "1" gives 6 : 6, counter "4" gives 9 : 9.
            lbRaad2.Text = "6 : 6    =    1"
            goedx.Visible = True

        ElseIf Totaal = "10" And lbTel3.Text = "1" Then

            ' Unlike the lbTel1 and lbTel2 clearing branches, this one sets no colour and also
            ' hides lbRaad0, lbRaad5, fout1 and btHulp.
            lb6.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False

        ElseIf lbTel3.Text = "3" And Totaal <> "30" And pic6.Visible = False Then

            ' 6 : 5 leaves rest 1, which fits the lbTel3 rule for counter "3". Totaal <> "30"
            ' stops scoring once that round's target is met.
            lb6.ForeColor = Color.Blue
            pic6.Visible = True
            lbKlik.Visible = True
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad4.Text = "6 : 5    =    1 en rest 1"
            goedx.Visible = True

        ElseIf Totaal = "40" And lbTel3.Text = "4" Then

            ' Under lbTel3 "4" the divisor is 6, so 6 has rest 0 and is blanked at Totaal "40"
            ' instead of scoring.
            lb6.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False

        Else : fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Click handler for 7. It is accepted under lbTel2 "2", lbTel3 "1" and lbTel3 "4", and cleared
    ''' under lbTel2 "2" and lbTel4 "1".
    ''' </summary>
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click

        If lb7.Text = "" Then
            pic0.Visible = True
        ElseIf lbTel2.Text = "2" And pic7.Visible = True Or lbTel3.Text = "4" And pic7.Visible = True Or lbTel3.Text = "1" And pic7.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False

            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False

            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal = "20" And lbTel2.Text = "2" Then
            ' This test comes before the lbTel2 "2" acceptance, so at Totaal "20" the divide-by-7
            ' round blanks 7 rather than scoring it again.
            lb7.Text = ""
            lb7.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel2.Text = "2" And pic7.Visible = False Then

            lb7.ForeColor = Color.Blue
            pic7.Visible = True
            lbKlik.Visible = True
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad2.Text = "7 : 7    =    1"
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" And Totaal <> "10" And pic7.Visible = False Then

            ' 7 = 2 × 3 + 1 is the third number with rest 1 by 3, after 1 and 4. Totaal <> "10"
            ' keeps it from scoring once that round is complete.
            lb7.ForeColor = Color.Blue
            pic7.Visible = True
            lbKlik.Visible = True
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad2.Text = "7 : 3    =    2 en rest 1"
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" And Totaal <> "40" And pic7.Visible = False Then

            ' Counter "4" gives divisor 6, and 7 = 1 × 6 + 1. Unlike the lbTel3 "1" case above,
            ' this branch pairs goed2 with lbRaad4.
            lb7.ForeColor = Color.Blue
            pic7.Visible = True
            lbKlik.Visible = True
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad4.Text = "7 : 6    =    1 en rest 1"
            goedx.Visible = True

        ElseIf Totaal = "10" And lbTel4.Text = "1" Then

            ' Under lbTel4 "1" the round wants rest 3 by 7, and 7 leaves rest 0, so 7 is never
            ' accepted there. It is only blanked once Totaal is "10".
            lb7.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False

        Else : fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Click handler for 8.
    ''' </summary>
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click


        If lb8.Text = "" Then
            ' Unlike lb5 to lb7, an empty cell here also shows lbRaad2 with whatever text it last
            ' held.
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel1.Text = "1" And pic8.Visible = True Or lbTel1.Text = "3" And pic8.Visible = True Or lbTel2.Text = "3" And pic8.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False

            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False

            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal = "10" And lb6.Text <> "" And lbTel1.Text = "1" Or Totaal = "30" And lb4.Text <> "" And lbTel1.Text = "3" Or Totaal = "20" And lb4.Text <> "" And lbTel3.Text = "2" Then
            ' The clearing order is the same as for 6. 8 is blanked only after 6 under lbTel1 "1",
            ' after 4 under lbTel1 "3" (divisor 4) and after 4 under lbTel3 "2" (divisor 4).
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False

        ElseIf Totaal = "10" And lbTel1.Text = "1" Then
            lb8.Text = ""
            lb8.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel1.Text = "1" And pic8.Visible = False Then

            lb8.ForeColor = Color.Blue
            pic8.Visible = True
            lbKlik.Visible = True
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            ' 8 : 2 goes to lbRaad4 with goed2 while 6 : 2 uses lbRaad2 with goed1, so the two
            ' results show in different places.
            lbRaad4.Text = "8 : 2    =    4"
            goedx.Visible = True

        ElseIf Totaal = "30" And lbTel1.Text = "3" Then

            ' Totaal "30" ends the divide-by-4 round. The skip test above has already made sure 4
            ' is blank before 8 can be.
            lb8.Text = ""
            lb8.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel1.Text = "3" And pic8.Visible = False Then

            lb8.ForeColor = Color.Blue
            pic8.Visible = True
            lbKlik.Visible = True
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad4.Text = "8 : 4    =    2"
            goedx.Visible = True

        ElseIf Totaal = "30" And lbTel2.Text = "3" Then

            ' Under lbTel2 "3" (divide by 8), 8 is the first multiple to clear, so no skip test
            ' precedes this branch.
            lb8.Text = ""
            lb8.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel2.Text = "3" And pic8.Visible = False Then

            lb8.ForeColor = Color.Blue
            pic8.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "8 : 8    =    1"
            goedx.Visible = True

        ElseIf Totaal = "20" And lbTel3.Text = "2" Then

            ' Under lbTel3 "2" the divisor is 4 and 8 leaves rest 0, so 8 never scores in that
            ' round and is only blanked at Totaal "20".
            lb8.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False

        ElseIf Totaal = "20" And lbTel4.Text = "2" Then

            ' The outcome is the same under lbTel4 "2" (rest 3 by 8), where 8 : 8 leaves rest 0. 8
            ' is the first multiple of 8, so no skip test guards this branch.
            lb8.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False

        Else : fout1.Visible = True
            foutx.Visible = True


        End If

    End Sub


    ''' <summary>
    ''' Click handler for 9.
    ''' </summary>
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click

        If lb9.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel1.Text = "2" And pic9.Visible = True Or lbTel2.Text = "4" And pic9.Visible = True Or lbTel3.Text = "2" And pic9.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False

            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False

            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal = "20" And lb6.Text <> "" And lbTel1.Text = "2" Or Totaal = "10" And lb6.Text <> "" And lbTel3.Text = "1" Then
            ' 9 follows 6 as the next multiple of 3. So under lbTel1 "2" and under lbTel3 "1", 9
            ' is blanked only after 6 is.
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False

        ElseIf Totaal = "20" And lbTel1.Text = "2" Then
            lb9.Text = ""
            lb9.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel1.Text = "2" And pic9.Visible = False Then

            lb9.ForeColor = Color.Blue
            ' pic9 becomes visible here, which is what later blocks a second acceptance of 9.
            pic9.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "9 : 3    =    3"
            goedx.Visible = True

        ElseIf Totaal = "40" And lbTel2.Text = "4" Then
            ' Totaal "40" ends the lbTel2 "4" round, whose divisor is 9. 9 is the first multiple
            ' of 9, so it needs no skip test.
            lb9.Text = ""
            lb9.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel2.Text = "4" And pic9.Visible = False Then

            lb9.ForeColor = Color.Blue
            pic9.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "9 : 9    =    1"
            goedx.Visible = True

        ElseIf Totaal = "10" And lbTel3.Text = "1" Then
            ' This comes before the lbTel3 "2" acceptance. The two branches need different lbTel3
            ' values, and the acceptance still carries its own Totaal <> "20" guard.
            lb9.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False

        ElseIf lbTel3.Text = "2" And Totaal <> "20" And pic9.Visible = False Then

            lb9.ForeColor = Color.Blue
            pic9.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "9 : 4    =    2 en rest 1"
            goedx.Visible = True

        ElseIf Totaal = "30" And lbTel4.Text = "3" Then

            ' Under lbTel4 "3" (rest 3 by 9), 9 leaves rest 0, so it is blanked at Totaal "30" and
            ' never scores.
            lb9.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False

            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False

        Else : fout1.Visible = True
            ' Worked case: with lbTel1 "1" only, no branch matches because 9 : 2 leaves rest 1, so
            ' fout1 and foutx are shown.
            foutx.Visible = True

        End If

    End Sub

End Class
