' Handles clicks on the number labels 30 to 34 of a grid of numbered labels, where each click is
' judged against the exercise currently running. The exercise and its step are read from the texts
' of lbTel1 to lbTel4, and progress is read from the shared Totaal value, which these handlers
' read but never change. A picNN marker that is visible means that number was already accepted,
' and a label whose text is empty was blanked after a wrong choice. Each handler runs an ordered
' chain of tests, and the first test that matches changes the visible feedback controls and leaves
' with Exit Sub. A click that no test accepts falls through to the fout1 and foutx error markers.
Imports System.Math
Imports System.Object
Imports System.Data.SqlServerCe
Imports AxWMPLib
Imports System.Media


Partial Public Class honderdveld_deeltallen
    Inherits Form


    ''' <summary>
    ''' The tests run in a fixed order: blanked label, already clicked, skipped numbers, stage not
    ''' finished, stage finished, then the per-stage accept or blank branches. Moving a test changes
    ''' which one wins, because several of them share the same Totaal and lbTel values. The unused
    ''' kleur variable has no effect on the result.
    ''' </summary>
    Private Sub lb30_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles lb30.Click

        Dim kleur As New Color

        ' A label blanked by an earlier wrong choice has empty text, so any later click on it
        ' stops here and only shows lbRaad2 and pic0.
        If lb30.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If

        ' Visual Basic gives And a higher priority than Or, so this reads as four separate (stage
        ' And pic30 visible) pairs. A visible pic30 means 30 was already accepted in one of those
        ' stages.
        If lbTel1.Text = "2" And pic30.Visible = True _
            Or lbTel1.Text = "4" And pic30.Visible = True _
            Or lbTel2.Text = "1" And pic30.Visible = True _
            Or lbTel4.Text = "3" And pic30.Visible = True Then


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
            ' The repeat message shares lbRaad2 with the result texts set below, so it overwrites
            ' any equation shown there.
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub

        End If


        ' Juist aangeklikt ===============================


        If Totaal = "20" And lb27.Text <> "" And lbTel1.Text = "2" _
            Or Totaal = "40" And lb25.Text <> "" And lbTel1.Text = "4" _
            Or Totaal = "10" And lb24.Text <> "" And lbTel2.Text = "1" _
            Or Totaal = "10" And lb27.Text <> "" And lbTel3.Text = "1" _
            Or Totaal = "30" And lb25.Text <> "" And lbTel3.Text = "3" _
            Or Totaal = "40" And lb24.Text <> "" And lbTel3.Text = "4" _
            Or Totaal = "40" And lb20.Text <> "" And lbTel4.Text = "4" Then


            ' This branch refuses to close a stage while a specific earlier label still has text.
            ' For example, with lbTel1 at "2" and Totaal at 20, if lb27 still reads "27" the click
            ' stops here. The finish branch below is only reached once lb27 is "". Comparing
            ' against both "20" and 20 relies on Visual Basic's implicit conversion between string
            ' and number.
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
            Exit Sub
        End If


        'Niet op alle op 3 deelbare getallen geklikt ========================


        If Totaal < 19 And lbTel1.Text = "2" Then


            ' A total below 19 in step "2" means the exercise is not done. The player is named
            ' from tbNaam, and every hint and result label is hidden before the message is shown.
            lbInfo1.Visible = True
            lbInfo2.Visible = True
            fout1.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbKlik.Visible = False


            lbInfo1.Text = tbNaam.Text & ", je hebt niet op alle getallen geklikt die je precies door 3 kan delen. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 20 punten hebt."
            Exit Sub

        End If

        'Alle op 3 deelbare getallen aangeklikt =======================


        If Totaal = 20 And lbTel1.Text = "2" Then


            ' This is reached with Totaal 20 in step "2" only after the skip test above has
            ' passed. Moving lbTel1 to "3" switches every handler to its step "3" branches, such
            ' as the divide-by-4 branch of lb32.
            lbTel1.Text = "3"
            lb30.ForeColor = Color.Red
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbKlik.Text = tbNaam.Text & ", klik op de getallen die je precies door 4 kan delen.  Je moet op 10 getallen klikken."
            ' Rewriting all forty texts brings back any label that a wrong choice set to "", so
            ' those labels pass the empty-text guard again in the new step.
            lb1.Text = "1"
            lb2.Text = "2"
            lb3.Text = "3"
            lb4.Text = "4"
            lb5.Text = "5"
            lb6.Text = "6"
            lb7.Text = "7"
            lb8.Text = "8"
            lb9.Text = "9"
            lb10.Text = "10"
            lb11.Text = "11"
            lb12.Text = "12"
            lb13.Text = "13"
            lb14.Text = "14"
            lb15.Text = "15"
            lb16.Text = "16"
            lb17.Text = "17"
            lb18.Text = "18"
            lb19.Text = "19"
            lb20.Text = "20"
            lb21.Text = "21"
            lb22.Text = "22"
            lb23.Text = "23"
            lb24.Text = "24"
            lb25.Text = "25"
            lb26.Text = "26"
            lb27.Text = "27"
            lb28.Text = "28"
            lb29.Text = "29"
            lb30.Text = "30"
            lb31.Text = "31"
            lb32.Text = "32"
            lb33.Text = "33"
            lb34.Text = "34"
            lb35.Text = "35"
            lb36.Text = "36"
            lb37.Text = "37"
            lb38.Text = "38"
            lb39.Text = "39"
            lb40.Text = "40"
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            Exit Sub

        End If


        'Tweede aanklikken ==========================


        If lbTel1.Text = "2" And pic30.Visible = False Then

            ' Accepting a click colours the number blue and shows pic30, so a second click is
            ' caught by the repeat test at the top. 30 : 3 = 10 with no remainder.
            lb30.ForeColor = Color.Blue
            pic30.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False
            goed3.Visible = True
            pic0.Visible = False
            lbRaad4.Text = "30 : 3    =    10"
            goedx.Visible = True
            Exit Sub

        End If


        'Verkeerde keuze ? ----------------------------------------


        If Totaal = 40 And lbTel1.Text = "4" Then

            ' In step "4", a click on 30 once Totaal is 40 blanks the label and turns it red. From
            ' then on the empty-text guard answers every click on it, until a step change rewrites
            ' the texts.
            lb30.Text = ""
            lb30.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

            Exit Sub

        End If


        '------------------------------------------------------


        If lbTel1.Text = "4" And pic30.Visible = False Then

            ' Step "4" accepts 30 because 30 = 5 × 6. Across these handlers, a result written to
            ' lbRaad4 is paired with goed2 (or goed3), and a result written to lbRaad2 is paired
            ' with goed1.
            lb30.ForeColor = Color.Blue
            pic30.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "30 : 5    =    6"
            goedx.Visible = True
            Exit Sub

        End If

        'Verkeerde keuze ? --------------------------------------


        If Totaal = 10 And lbTel2.Text = "1" Then

            ' The lbTel2 stage ends at a total of 10, and a click on 30 at that point blanks the
            ' label the same way as the branch above.
            lb30.Text = ""
            lb30.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

            Exit Sub

        End If

        If lbTel2.Text = "1" And pic30.Visible = False Then

            ' 30 = 6 × 5, so 30 counts in step "1" of lbTel2, and the result goes to lbRaad2
            ' together with goed1.
            lb30.ForeColor = Color.Blue
            pic30.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "30 : 6    =    5"
            goedx.Visible = True
            Exit Sub

        End If


        If Totaal = 10 And lbTel3.Text = "1" Then


            ' This finish branch sits before the lbTel3 blank branches and is guarded by the skip
            ' test, which needs lb27 to be "". It moves lbTel3 to "2", whose prompt asks for
            ' numbers that leave remainder 1 when divided by 4.
            lbTel3.Text = "2"
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbKlik.Text = tbNaam.Text & ", klik op de getallen die 1 als rest hebben als je ze door 4 deelt.  Je moet op 10 getallen klikken."
            lb1.Text = "1"
            lb2.Text = "2"
            lb3.Text = "3"
            lb4.Text = "4"
            lb5.Text = "5"
            lb6.Text = "6"
            lb7.Text = "7"
            lb8.Text = "8"
            lb9.Text = "9"
            lb10.Text = "10"
            lb11.Text = "11"
            lb12.Text = "12"
            lb13.Text = "13"
            lb14.Text = "14"
            lb15.Text = "15"
            lb16.Text = "16"
            lb17.Text = "17"
            lb18.Text = "18"
            lb19.Text = "19"
            lb20.Text = "20"
            lb21.Text = "21"
            lb22.Text = "22"
            lb23.Text = "23"
            lb24.Text = "24"
            lb25.Text = "25"
            lb26.Text = "26"
            lb27.Text = "27"
            lb28.Text = "28"
            lb29.Text = "29"
            lb30.Text = "30"
            lb31.Text = "31"
            lb32.Text = "32"
            lb33.Text = "33"
            lb34.Text = "34"
            lb35.Text = "35"
            lb36.Text = "36"
            lb37.Text = "37"
            lb38.Text = "38"
            lb39.Text = "39"
            lb40.Text = "40"
            ' The labels coloured red are 1, 4, 7 up to 28, which is ten labels, each leaving
            ' remainder 1 when divided by 3. For example, 28 = 3 × 9 + 1.
            lb1.ForeColor = Color.Red
            lb4.ForeColor = Color.Red
            lb7.ForeColor = Color.Red
            lb10.ForeColor = Color.Red
            lb13.ForeColor = Color.Red
            lb16.ForeColor = Color.Red
            lb19.ForeColor = Color.Red
            lb22.ForeColor = Color.Red
            lb25.ForeColor = Color.Red
            lb28.ForeColor = Color.Red
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            Exit Sub

        End If


        'Verkeerde keuze ? ----------------------------------


        If Totaal = 30 And lbTel3.Text = "3" Then


            ' Unlike the blank branch for lbTel1, this one does not change the fore colour. It
            ' also hides fout1, so a wrong choice at this total shows only lbInfo1.
            lb30.Text = ""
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
            Exit Sub

        End If


        'Verkeerde keuze ? ----------------------------------


        If Totaal = 40 And lbTel3.Text = "4" Then


            ' This is the same blanking as above for lbTel3 step "4" at a total of 40. The Totaal
            ' <> 40 guard in lb31 and lb33 marks this as the closing total for that step.
            lb30.Text = ""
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
            Exit Sub

        End If


        'Derde aan te klikken getal ========================


        If lbTel4.Text = "3" And Totaal <> 30 And pic30.Visible = False Then

            ' The Totaal <> 30 guard stops the step from accepting any more numbers once the total
            ' reaches 30. The equation checks out as 30 = 9 × 3 + 3.
            lb30.ForeColor = Color.Blue
            pic30.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "30 : 9    =    3 en rest 3"
            goedx.Visible = True
            Exit Sub

        End If

        'Verkeerde keuze ? -------------------------------------


        If Totaal = 40 And lbTel4.Text = "4" Then

            ' In lbTel4 step "4" at a total of 40, 30 is blanked rather than accepted. This step
            ' is tested after step "3" only because each step has its own lbTel4 value.
            lb30.Text = ""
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
            Exit Sub

        End If


        '---------------------------------------------------------

        fout1.Visible = True
        ' This is reached only when no earlier branch matched, meaning the click suits no running
        ' step, so only the error markers are shown.
        foutx.Visible = True

    End Sub

    ''' <summary>
    ''' 31 has no skip or finish tests. It is only ever accepted, refused as a repeat, or marked
    ''' wrong, and each accept branch is closed off by that step's final total.
    ''' </summary>
    Private Sub lb31_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles lb31.Click

        Dim kleur As New Color

        If lb31.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If

        ' This checks pic31 only for the three steps in which 31 can be accepted. In any other
        ' step a visible pic31 does not stop the click here.
        If lbTel3.Text = "3" And pic31.Visible = True _
            Or lbTel3.Text = "4" And pic31.Visible = True _
            Or lbTel4.Text = "1" And pic31.Visible = True Then

            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub

        End If


        'Tweede al aangeklikt : delen  ============================


        If lbTel3.Text = "3" And Totaal <> 30 And pic31.Visible = False Then

            ' 31 = 5 × 6 + 1. This fits the remainder-1 theme of the lbTel3 steps, and a total of
            ' 30 closes this step.
            lb31.ForeColor = Color.Blue
            pic31.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "31 : 5    =    6 en rest 1"
            goedx.Visible = True
            Exit Sub

        End If


        ' 31 = 6 × 5 + 1. With Totaal at 40, the click skips this branch and reaches the error
        ' markers.
        If lbTel3.Text = "4" And Totaal <> 40 And pic31.Visible = False Then

            lb31.ForeColor = Color.Blue
            pic31.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "31 : 6    =    5 en rest 1"
            goedx.Visible = True
            Exit Sub

        End If


        ' 31 = 7 × 4 + 3. This matches the remainder-3 equations shown by lbTel4 for 30 and 33,
        ' and the step closes at a total of 10.
        If lbTel4.Text = "1" And Totaal <> 10 And pic31.Visible = False Then

            lb31.ForeColor = Color.Blue
            pic31.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "31 : 7    =    4 en rest 3"
            goedx.Visible = True
            Exit Sub

        End If


        '---------------------------------------------------------

        fout1.Visible = True
        ' The lbTel1 and lbTel2 stages never accept 31, so any click on it there ends here.
        foutx.Visible = True

    End Sub

    ''' <summary>
    ''' lb32 follows the lb30 pattern, except that it holds no stage-finish branch. It only refuses
    ''' skips, blanks at a closing total, or accepts the click.
    ''' </summary>
    Private Sub lb32_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles lb32.Click

        Dim kleur As New Color

        If lb32.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If

        If lbTel1.Text = "3" And pic32.Visible = True _
            Or lbTel2.Text = "3" And pic32.Visible = True Then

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
            Exit Sub

        End If


        ' klaar =====================================================


        If Totaal = 30 And lb28.Text <> "" And lbTel1.Text = "3" _
            Or Totaal = 30 And lb24.Text <> "" And lbTel2.Text = "3" _
            Or Totaal = 20 And lb28.Text <> "" And lbTel3.Text = "2" _
            Or Totaal = 20 And lb24.Text <> "" And lbTel4.Text = "2" Then

            ' This needs the named earlier label to be blank first. For example, with lbTel1 at
            ' "3" and Totaal at 30, the click is refused while lb28 still has text. Once lb28 is
            ' "", the next branch blanks 32 instead.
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
            Exit Sub
        End If


        ' Juist gedaan ?=======================================


        If Totaal = 30 And lbTel1.Text = "3" Then


            ' This blank branch has to come before the accept branch below. Otherwise the closing
            ' click at a total of 30 would be counted as a correct answer.
            lb32.Text = ""
            lb32.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            Exit Sub

        End If


        'aanklikken delen door 4 =================================


        If lbTel1.Text = "3" And pic32.Visible = False Then

            ' In step "3" of lbTel1 the prompt asks for numbers divisible by 4, and 32 = 4 × 8.
            lb32.ForeColor = Color.Blue
            pic32.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "32 : 4    =    8"
            goedx.Visible = True
            Exit Sub

        End If


        '--------------------------------------------------------------


        If Totaal = 30 And lbTel2.Text = "3" Then


            ' The lbTel2 step "3" closes at a total of 30 in the same way, and it is tested ahead
            ' of its own accept branch for the same reason.
            lb32.Text = ""
            lb32.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False


            Exit Sub
        End If


        If lbTel2.Text = "3" And pic32.Visible = False Then

            ' 32 = 8 × 4 with no remainder, so the click is accepted in lbTel2 step "3".
            lb32.ForeColor = Color.Blue
            pic32.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "32 : 8    =    4"
            goedx.Visible = True
            Exit Sub

        End If


        ' verkeerd aangeklikt ? ============================

        If Totaal = 20 And lbTel3.Text = "2" Then

            ' The lbTel3 step "2" and lbTel4 step "2" have no accept branch for 32. Once the total
            ' is 20 the label is blanked, and before that the click falls through to the error
            ' markers.
            lb32.Text = ""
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
            Exit Sub

        End If


        If Totaal = 20 And lbTel4.Text = "2" Then

            ' This blanks 32 just as the branch above does, but for lbTel4 step "2" at the same
            ' total of 20.
            lb32.Text = ""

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
            Exit Sub

        End If


        '--------------------------------------------------------

        fout1.Visible = True
        foutx.Visible = True
    End Sub


    ''' <summary>
    ''' Like lb31, lb33 only accepts, refuses a repeat, or marks a click wrong, and the closing
    ''' totals are built into the accept tests.
    ''' </summary>
    Private Sub lb33_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles lb33.Click

        Dim kleur As New Color

        If lb33.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If

        If lbTel3.Text = "2" And pic33.Visible = True _
            Or lbTel4.Text = "4" And pic33.Visible = True Then

            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
            Exit Sub

        End If

        'aanklikken delen============================================


        If lbTel3.Text = "2" And Totaal <> 20 And pic33.Visible = False Then

            ' 33 = 4 × 8 + 1. This matches the remainder-1-when-divided-by-4 prompt that lb30 sets
            ' when lbTel3 moves to "2", and the step closes at a total of 20.
            lb33.ForeColor = Color.Blue
            pic33.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "33 : 4    =    8 en rest 1"
            goedx.Visible = True
            Exit Sub

        End If


        ' 33 = 10 × 3 + 3. This is accepted in lbTel4 step "4" until the total reaches 40.
        If lbTel4.Text = "4" And Totaal <> 40 And pic33.Visible = False Then

            lb33.ForeColor = Color.Blue
            pic33.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "33 : 10    =    3 en rest 3"
            goedx.Visible = True
            Exit Sub

        End If


        '-----------------------------------------------------------------


        fout1.Visible = True
        ' In any other step, or at a closing total, a click on 33 only shows the error markers.
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' 34 is never accepted by any step shown. A click on it either hits the blank-label guard or
    ''' shows the error markers.
    ''' </summary>
    Private Sub lb34_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles lb34.Click

        If lb34.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
            Exit Sub
        End If

        fout1.Visible = True
        foutx.Visible = True
    End Sub

End Class
