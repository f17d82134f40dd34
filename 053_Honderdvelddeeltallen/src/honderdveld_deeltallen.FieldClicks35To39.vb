' Handles clicks on grid cells 35 to 39. Which question is active is read from the labels lbTel1
' to lbTel4, and progress is read from Totaal. Each handler walks one ElseIf chain in this order:
' an emptied cell, a repeat click, a skipped-number warning, a target-reached check, the
' correct-answer branches, and finally Else, which reports a wrong click. Each cell's picNN image
' doubles as its "already clicked" flag: the correct branch sets it and the repeat check reads it.
' Because the first matching branch wins, the order of the branches decides which message appears.
Imports System.Data.SqlServerCe
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles cell 35. Its correct branches show 35 as an answer for the questions whose answer
    ''' texts are 35 : 5, 35 : 7 and 35 : 8 with rest 3.
    ''' </summary>
    Private Sub lb35_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb35.Click
        ' An empty text means a target-reached branch has already cleared this cell, so the click
        ' only shows the hint label and pic0 and scores nothing.
        If lb35.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel1.Text = "4" And pic35.Visible = True Or lbTel2.Text = "2" And pic35.Visible = True Or lbTel4.Text = "2" And pic35.Visible = True Then

            ' Reached when pic35 is already visible under lbTel1 "4", lbTel2 "2" or lbTel4 "2".
            ' And binds tighter than Or, so each pair is tested on its own. Only the hint labels
            ' change, so a second click never scores twice.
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

        ElseIf Totaal = "40" And lb30.Text <> "" And lbTel1.Text = "4" Or Totaal = "20" And lb28.Text <> "" And lbTel2.Text = "2" Or Totaal = "30" And lb30.Text <> "" And lbTel3.Text = "3" Or Totaal = "10" And lb28.Text <> "" And lbTel4.Text = "1" Then
            ' Runs when Totaal equals the target for the active question while an earlier cell
            ' (lb30 or lb28) still shows its number. Placed before the target-reached branches, it
            ' stops the cell being cleared. For example, lbTel2 "2" with Totaal "20" and lb28 not
            ' empty gives this warning.
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            pic0.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            'ZO TESTEN WE OP JUISTE ANTWOORD: OBV TOTAUL DE TE DELEN TELWAARDE
        ElseIf Totaal = "40" And lbTel1.Text = "4" Then    'deel door 5 en deze rest
            ' With lbTel1 "4" and Totaal "40", the cell text is cleared, turned red and lbInfo1 is
            ' shown; the cleared text sends later clicks to the first branch. This branch must
            ' come before the correct branch below, or the cell would still be scored once the
            ' target is reached.
            lb35.Text = ""
            lb35.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel1.Text = "4" And pic35.Visible = False Then
            ' Correct click: the blue text and a visible pic35 mark the cell as counted, which the
            ' repeat check above depends on. goed1 and goedx appear, and lbRaad2 shows the
            ' division worked out.
            lb35.ForeColor = Color.Blue
            pic35.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "35 : 5    =    7"
            goedx.Visible = True
            'deel door 7 en deze rest
        ElseIf Totaal = "20" And lbTel2.Text = "2" Then
            ' Same target handling as for lbTel1, here for lbTel2 "2" with target "20".
            lb35.Text = ""
            lb35.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel2.Text = "2" And pic35.Visible = False Then
            lb35.ForeColor = Color.Blue
            pic35.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "35 : 7    =    5"
            goedx.Visible = True

        ElseIf Totaal = "30" And lbTel3.Text = "3" Then
            ' For lbTel3 "3" at Totaal "30" the cell is cleared without turning red, and more
            ' labels are hidden than in the branches above, including fout1 and btHulp.
            lb35.Text = ""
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

        ElseIf Totaal = "10" And lbTel4.Text = "1" Then
            lb35.Text = ""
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

        ElseIf lbTel4.Text = "2" And Totaal <> "20" And pic35.Visible = False Then
            ' Only lbTel4 "2" has a correct branch with a remainder here. Under lbTel3 "3" or
            ' lbTel4 "1" with the target not reached, a click on 35 falls to Else. The Totaal <>
            ' "20" guard also sends a click at Totaal "20" to Else.
            lb35.ForeColor = Color.Blue
            pic35.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "35 : 8    =    4 en rest 3"
            goedx.Visible = True

        Else
            ' Any click matching no branch, such as a number that is not an answer for the active
            ' question, shows fout1 and foutx and leaves the cell unchanged.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Handles cell 36, with answer texts 36 : 4, 36 : 6, 36 : 9 and 36 : 5 rest 1. Under lbTel3
    ''' "2", lbTel3 "4" and lbTel4 "3", its only non-error outcomes are the warning and the
    ''' cleared-cell branches.
    ''' </summary>
    Private Sub lb36_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb36.Click
        If lb36.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel1.Text = "3" And pic36.Visible = True Or lbTel2.Text = "1" And pic36.Visible = True Or lbTel2.Text = "4" And pic36.Visible = True Or lbTel3.Text = "3" And pic36.Visible = True Then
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

        ElseIf Totaal = "30" And lb32.Text <> "" And lbTel1.Text = "3" Or Totaal = "10" And lb30.Text <> "" And lbTel2.Text = "1" Or Totaal = "40" And lb27.Text <> "" And lbTel2.Text = "4" Or Totaal = "20" And lb32.Text <> "" And lbTel3.Text = "2" Or Totaal = "40" And lb30.Text <> "" And lbTel3.Text = "4" Or Totaal = "30" And lb27.Text <> "" And lbTel4.Text = "3" Then
            ' Six target, cell and question combinations are tested here, each And pair grouped
            ' before the Or. For example, lbTel2 "4" with Totaal "40" and lb27 still showing its
            ' number gives the warning.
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
            'ZO TESTEN WE OP JUISTE ANTWOORD: OBV TOTAUL DE TE DELEN TELWAARDE
        ElseIf Totaal = "30" And lbTel1.Text = "3" Then    'deel door 4 en deze rest
            lb36.Text = ""
            lb36.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel1.Text = "3" And pic36.Visible = False Then
            lb36.ForeColor = Color.Blue
            pic36.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "36 : 4    =    9"
            goedx.Visible = True
            'Deel  door 6 en deze rest
        ElseIf Totaal = "10" And lbTel2.Text = "1" Then
            lb36.Text = ""
            lb36.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel2.Text = "1" And pic36.Visible = False Then
            ' The lbTel2 correct branches write into lbRaad4 and show goed2. The lbTel1 branch
            ' instead uses lbRaad2 and goed1.
            lb36.ForeColor = Color.Blue
            pic36.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "36 : 6    =    6"
            goedx.Visible = True

        ElseIf Totaal = "40" And lbTel2.Text = "4" Then
            lb36.Text = ""
            lb36.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False

        ElseIf lbTel2.Text = "4" And pic36.Visible = False Then
            lb36.ForeColor = Color.Blue
            pic36.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "36 : 9    =    4"
            goedx.Visible = True

        ElseIf Totaal = "20" And lbTel3.Text = "2" Then
            lb36.Text = ""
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

        ElseIf lbTel3.Text = "3" And Totaal <> "30" And pic36.Visible = False Then
            ' Requires Totaal <> "30". No branch above matches lbTel3 "3" at Totaal "30", so such
            ' a click ends in Else.
            lb36.ForeColor = Color.Blue
            pic36.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "36 : 5    =    7 en rest 1"
            goedx.Visible = True

        ElseIf Totaal = "40" And lbTel3.Text = "4" Then
            ' There is no correct branch for 36 under lbTel3 "4" or lbTel4 "3", so a click either
            ' clears the cell here or in the next branch, or reaches Else.
            lb36.Text = ""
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

        ElseIf Totaal = "30" And lbTel4.Text = "3" Then
            lb36.Text = ""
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

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles cell 37. Its answers are 37 : 4 rest 1 under lbTel3 "2" and 37 : 6 rest 1 under
    ''' lbTel3 "4"; under any other lbTel value a click on a non-empty cell reaches Else.
    ''' </summary>
    Private Sub lb37_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb37.Click
        If lb37.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel3.Text = "2" And pic37.Visible = True Or lbTel3.Text = "4" And pic37.Visible = True Then
            ' Unlike the repeat checks for 35 and 36, this one also hides lbInfo1 and lbInfo2.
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

        ElseIf Totaal < "19" And lbTel3.Text = "2" Then   '4-rest-1
            ' When the Totaal < "19" test holds under lbTel3 "2", a message built from tbNaam.Text
            ' says that not every number leaving rest 1 after dividing by 4 was clicked, and asks
            ' for more clicks up to 20 points. Because this branch sits before the correct branch,
            ' 37 is not scored in that case.
            lbInfo1.Visible = True
            lbInfo2.Visible = True

            fout1.Visible = False
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbKlik.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbInfo1.Text = tbNaam.Text + ", je hebt niet op alle getallen geklikt die 1 als rest hebben als je ze door 4 deelt. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 20 punten hebt."

        ElseIf lbTel3.Text = "2" And Totaal <> "20" And pic37.Visible = False Then
            ' Unlike the other correct branches, this one hides lbKlik, shows goed3 and leaves
            ' goed1 and goed2 as they were.
            lb37.ForeColor = Color.Blue
            pic37.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False
            goed3.Visible = True
            pic0.Visible = False
            lbRaad4.Text = "37 : 4    =    9 en rest 1"
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" And Totaal <> "40" And pic37.Visible = False Then
            ' Totaal <> "40" keeps a click at the target from being scored; such a click reaches
            ' Else.
            lb37.ForeColor = Color.Blue
            pic37.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "37 : 6    =    6 en rest 1"
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles cell 38, which is an answer only under lbTel4 "1" (38 : 7 rest 3). Its chain has
    ''' just the empty, repeat, correct and Else branches.
    ''' </summary>
    Private Sub lb38_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb38.Click
        If lb38.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel4.Text = "1" And pic38.Visible = True Then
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

        ElseIf lbTel4.Text = "1" And Totaal <> "10" And pic38.Visible = False Then
            ' At Totaal "10" this branch is skipped and the click shows the error labels.
            lb38.ForeColor = Color.Blue
            pic38.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "38 : 7    =    5 en rest 3"
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles cell 39, whose single answer is 39 : 9 rest 3 under lbTel4 "3". Its structure
    ''' matches the handler for 38.
    ''' </summary>
    Private Sub lb39_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb39.Click
        If lb39.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel4.Text = "3" And pic39.Visible = True Then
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

        ElseIf lbTel4.Text = "3" And Totaal <> "30" And pic39.Visible = False Then
            ' The Totaal <> "30" guard excludes this branch at Totaal "30", so such a click falls
            ' through to fout1 and foutx.
            lb39.ForeColor = Color.Blue
            pic39.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "39 : 9    =    4 en rest 3"
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
