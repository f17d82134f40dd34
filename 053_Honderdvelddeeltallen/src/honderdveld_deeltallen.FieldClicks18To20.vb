' Handles clicks on number cells 18, 19 and 20 of a number-field exercise in which the player
' clicks the numbers that fit a round's division rule. lbTel1 to lbTel4 hold the current round and
' the Totaal field holds the score; cell 20 is the only one that changes a round label here,
' moving lbTel1 from "1" to "2". Each handler runs its tests in the same order. A blank cell only
' shows a hint, and a cell whose pic marker is already visible reports a repeat click. Once Totaal
' reaches the round's target, the cells must be cleared in ascending order. Otherwise a correct
' click marks the cell blue, shows its pic and writes the division, and any unmatched click shows
' fout1 and foutx.
Imports System.Data.SqlServerCe
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles cell 18, a multiple of 2, 3, 6 and 9, so it scores in rounds lbTel1 "1" and "2" and
    ''' lbTel2 "1" and "4". The division text alternates between lbRaad2 with goed1 and lbRaad4 with
    ''' goed2 from one of these rounds to the next.
    ''' </summary>
    Private Sub lb18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb18.Click
        ' An empty Text means the cell was cleared after its round reached the target. The click
        ' then only shows the lbRaad2 hint and pic0 and changes no other state.
        If lb18.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        Else
            ' Repeat-click guard for the four rounds in which 18 scores, where a visible pic18
            ' marks it as already counted. This test runs before the end-of-round tests, so in
            ' these rounds a visible pic18 gives this message even after Totaal has reached the
            ' target.
            If (lbTel1.Text = "1" And pic18.Visible = True) Or (lbTel1.Text = "2" And pic18.Visible = True) Or
        (lbTel2.Text = "1" And pic18.Visible = True) Or (lbTel2.Text = "4" And pic18.Visible = True) Then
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
                ' The message text is Dutch for "you already clicked that number"; lbRaad6 is
                ' shown with it while the other hint labels and btHulp are hidden.
                lbRaad2.Text = "Op dat getal klikte je al."
            Else
                ' Skip guard for the clearing phase. Once Totaal equals the round's target (10,
                ' 20, 30 or 40), cells are cleared in ascending order, and each pair names the
                ' cell that must be blank before 18 may go. Example: in round lbTel1 "1" with
                ' Totaal "10", 18 is refused while lb16 still shows text.
                If (Totaal = "10" And lb16.Text <> "" And lbTel1.Text = "1") Or
                (Totaal = "20" And lb15.Text <> "" And lbTel1.Text = "2") Or
                (Totaal = "10" And lb12.Text <> "" And lbTel2.Text = "1") Or
                (Totaal = "40" And lb9.Text <> "" And lbTel2.Text = "4") Or
                (Totaal = "10" And lb15.Text <> "" And lbTel3.Text = "1") Or
                (Totaal = "40" And lb12.Text <> "" And lbTel3.Text = "4") Or
                (Totaal = "30" And lb9.Text <> "" And lbTel4.Text = "3") Then
                    ' Only the warning ("do not skip numbers") stays visible; every lbRaad label,
                    ' lbKlik and pic0 are hidden so no earlier feedback mixes with it.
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

                Else
                    ' Tested before the scoring branch below, so once round lbTel1 "1" reaches 10
                    ' a click on 18 clears the cell instead of scoring it. The blank text sends
                    ' any later click into the empty-text branch at the top, and it satisfies the
                    ' skip guard of cell 20.
                    If Totaal = "10" And lbTel1.Text = "1" Then
                        lb18.Text = ""
                        lb18.ForeColor = Color.Red
                        lbKlik.Visible = False
                        pic0.Visible = False
                        lbInfo1.Visible = True
                        lbInfo2.Visible = False
                        lbRaad6.Visible = False
                        lbRaad2.Visible = False
                    Else
                        ' Scoring click in round lbTel1 "1". The blue text and the visible pic18
                        ' mark the cell as counted, which is what the repeat guard reads; goedx is
                        ' shown on each scoring click.
                        If lbTel1.Text = "1" And pic18.Visible = False Then
                            lb18.ForeColor = Color.Blue
                            pic18.Visible = True
                            lbKlik.Visible = True
                            fout1.Visible = False
                            goed1.Visible = True
                            goed2.Visible = False
                            pic0.Visible = False
                            ' 18 = 2 × 9; round lbTel1 "1" writes its division to lbRaad2.
                            lbRaad2.Text = "18 : 2    =    9"
                            goedx.Visible = True
                        Else

                            ' Same clearing step for round lbTel1 "2", whose target is 20.
                            If Totaal = "20" And lbTel1.Text = "2" Then
                                lb18.Text = ""
                                lb18.ForeColor = Color.Red
                                lbKlik.Visible = False
                                pic0.Visible = False
                                lbInfo1.Visible = True
                                lbInfo2.Visible = False
                                lbRaad6.Visible = False
                                lbRaad2.Visible = False

                            Else
                                ' Round lbTel1 "2" writes to lbRaad4 and shows goed2 instead of
                                ' goed1; 18 = 3 × 6.
                                If lbTel1.Text = "2" And pic18.Visible = False Then
                                    lb18.ForeColor = Color.Blue
                                    pic18.Visible = True
                                    lbKlik.Visible = True
                                    fout1.Visible = False
                                    goed2.Visible = True
                                    goed1.Visible = False
                                    pic0.Visible = False
                                    lbRaad4.Text = "18 : 3    =    6"
                                    goedx.Visible = True
                                Else
                                    ' Clearing step for round lbTel2 "1", target 10; the skip
                                    ' guard above requires lb12 to be blank first.
                                    If Totaal = "10" And lbTel2.Text = "1" Then
                                        lb18.Text = ""
                                        lb18.ForeColor = Color.Red
                                        lbKlik.Visible = False
                                        pic0.Visible = False
                                        lbInfo1.Visible = True
                                        lbInfo2.Visible = False
                                        lbRaad6.Visible = False
                                        lbRaad2.Visible = False

                                    Else
                                        ' Scoring in round lbTel2 "1": 18 = 6 × 3.
                                        If lbTel2.Text = "1" And pic18.Visible = False Then
                                            lb18.ForeColor = Color.Blue
                                            pic18.Visible = True
                                            lbKlik.Visible = True
                                            fout1.Visible = False
                                            goed1.Visible = True
                                            goed2.Visible = False
                                            pic0.Visible = False
                                            lbRaad2.Text = "18 : 6    =    3"
                                            goedx.Visible = True
                                        Else
                                            ' Clearing step for round lbTel2 "4", target 40, after
                                            ' lb9 has been cleared.
                                            If Totaal = "40" And lbTel2.Text = "4" Then
                                                lb18.Text = ""
                                                lb18.ForeColor = Color.Red
                                                lbKlik.Visible = False
                                                pic0.Visible = False
                                                lbInfo1.Visible = True
                                                lbInfo2.Visible = False
                                                lbRaad6.Visible = False
                                                lbRaad2.Visible = False

                                            Else
                                                ' Scoring in round lbTel2 "4": 18 = 9 × 2.
                                                If lbTel2.Text = "4" And pic18.Visible = False Then
                                                    lb18.ForeColor = Color.Blue
                                                    pic18.Visible = True
                                                    lbKlik.Visible = True
                                                    fout1.Visible = False
                                                    goed2.Visible = True
                                                    goed1.Visible = False
                                                    pic0.Visible = False
                                                    lbRaad4.Text = "18 : 9    =    2"
                                                    goedx.Visible = True
                                                Else
                                                    ' The lbTel3 and lbTel4 rounds only reach cell 18 to
                                                    ' clear it; there is no scoring branch for them
                                                    ' here. Unlike the clearing branches above, these
                                                    ' leave the fore colour unchanged and also hide
                                                    ' lbRaad5, lbRaad0, fout1 and btHulp.
                                                    If Totaal = "10" And lbTel3.Text = "1" Then
                                                        lb18.Text = ""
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
                                                        ' Clearing step for round lbTel3 "4", target 40,
                                                        ' once lb12 is blank.
                                                        If Totaal = "40" And lbTel3.Text = "4" Then
                                                            lb18.Text = ""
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
                                                            ' Clearing step for round lbTel4 "3", target 30,
                                                            ' once lb9 is blank.
                                                            If Totaal = "30" And lbTel4.Text = "3" Then
                                                                lb18.Text = ""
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
                                                                ' Reached by every click no branch matched.
                                                                ' Examples: a round with no rule for 18, or an
                                                                ' lbTel3 or lbTel4 round before Totaal reaches its
                                                                ' target.
                                                                fout1.Visible = True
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
    End Sub


    ''' <summary>
    ''' Handles cell 19, which scores only in rounds lbTel3 "1", lbTel3 "4" and lbTel4 "2", each
    ''' time with a remainder in the text. It has no skip guard and no clearing branch.
    ''' </summary>
    Private Sub lb19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb19.Click
        ' As with the other cells, a blank text only shows the lbRaad2 hint and pic0.
        If lb19.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        Else
            ' Repeat-click guard for the three rounds in which 19 scores; unlike cells 18 and 20,
            ' it also hides lbInfo1 and lbInfo2.
            If (lbTel3.Text = "1" And pic19.Visible = True) _
            Or (lbTel3.Text = "4" And pic19.Visible = True) _
        Or (lbTel4.Text = "2" And pic19.Visible = True) Then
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
            Else
                ' Each scoring test excludes the round's target total. When Totaal is already "10"
                ' in round lbTel3 "1", a click on 19 falls through to the wrong-answer markers
                ' instead of scoring past the target.
                If lbTel3.Text = "1" And Totaal <> "10" And pic19.Visible = False Then
                    lb19.ForeColor = Color.Blue
                    pic19.Visible = True
                    lbKlik.Visible = True
                    fout1.Visible = False
                    goed1.Visible = True
                    goed2.Visible = False
                    pic0.Visible = False
                    ' 19 = 3 × 6 + 1, matching the text written to lbRaad2.
                    lbRaad2.Text = "19 : 3    =    6 en rest 1"
                    goedx.Visible = True
                Else
                    ' Round lbTel3 "4" has target 40 and writes to lbRaad4 with goed2.
                    If lbTel3.Text = "4" And Totaal <> "40" And pic19.Visible = False Then
                        lb19.ForeColor = Color.Blue
                        pic19.Visible = True
                        lbKlik.Visible = True
                        fout1.Visible = False
                        goed2.Visible = True
                        goed1.Visible = False
                        pic0.Visible = False
                        ' 19 = 6 × 3 + 1.
                        lbRaad4.Text = "19 : 6    =    3 en rest 1"
                        goedx.Visible = True
                    Else
                        ' Round lbTel4 "2" has target 20 and writes to lbRaad2 with goed1.
                        If lbTel4.Text = "2" And Totaal <> "20" And pic19.Visible = False Then
                            lb19.ForeColor = Color.Blue
                            pic19.Visible = True
                            lbKlik.Visible = True
                            fout1.Visible = False
                            goed1.Visible = True
                            goed2.Visible = False
                            pic0.Visible = False
                            ' 19 = 8 × 2 + 3.
                            lbRaad2.Text = "19 : 8    =    2 en rest 3"
                            goedx.Visible = True
                        Else
                            ' Every other round, and each of these three rounds once its target is
                            ' reached, ends here.
                            fout1.Visible = True
                            foutx.Visible = True
                        End If
                    End If
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Handles cell 20, which scores in rounds lbTel1 "1", "3" and "4" and is cleared in several
    ''' rounds. In round lbTel1 "1" it is also the click that moves the exercise on to round "2"
    ''' once the target is reached.
    ''' </summary>
    Private Sub lb20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb20.Click
        ' A cleared cell only shows the hint, as for cells 18 and 19.
        If lb20.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        Else

            ' Repeat-click guard for rounds lbTel1 "3" and "4" only. A second click on 20 in round
            ' "1" is judged by the branches below: it can still trigger the round change, and
            ' otherwise it ends at the wrong-answer markers.
            If (lbTel1.Text = "3" And pic20.Visible = True) Or (lbTel1.Text = "4" And pic20.Visible = True) Then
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
            Else
                ' Skip guard naming the cell that must be blank before 20 is cleared. Example:
                ' Totaal "10" in round lbTel1 "1" with lb18 still showing "18" refuses 20 until 18
                ' has been cleared.
                If (Totaal = "10" And lb18.Text <> "" And lbTel1.Text = "1") Or
                (Totaal = "30" And lb16.Text <> "" And lbTel1.Text = "3") Or
                (Totaal = "40" And lb15.Text <> "" And lbTel1.Text = "4") Or
                (Totaal = "20" And lb16.Text <> "" And lbTel3.Text = "2") Or
                (Totaal = "30" And lb15.Text <> "" And lbTel3.Text = "3") Or
                (Totaal = "40" And lb10.Text <> "" And lbTel4.Text = "4") Then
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
                Else
                    ' In round lbTel1 "1", 20 cannot score before the smaller even numbers. With
                    ' Totaal "5" this branch tells the player, named from tbNaam, to click the
                    ' missing numbers up to 10 points. With Totaal "9" the test fails and the
                    ' click goes on to the scoring branch.
                    If Totaal < "9" And lbTel1.Text = "1" Then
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
                        ' Every other feedback label and image is hidden above so that only these
                        ' two lbInfo messages remain on screen.
                        lbInfo1.Text = tbNaam.Text + ", je hebt niet op alle getallen geklikt die je precies door 2 kan delen. "
                        lbInfo2.Text = "Klik op de ontbrekende getallen tot je 10 punten hebt."
                    Else
                        ' Round change, reached only after the skip guard found lb18 blank. lbTel1
                        ' becomes "2", so every handler now applies the round-2 rules, and the new
                        ' instruction in lbKlik asks for the 10 numbers divisible by 3.
                        If Totaal = "10" And lbTel1.Text = "1" Then
                            lbTel1.Text = "2"
                            lb20.ForeColor = Color.Red
                            lbInfo1.Visible = False
                            lbInfo2.Visible = False
                            lbKlik.Visible = True
                            goed1.Visible = False
                            goed2.Visible = False
                            pic0.Visible = False
                            lbKlik.Text = tbNaam.Text + ", klik op de getallen die je precies door 3 kan delen.  Je moet op 10 getallen klikken."
                            ' Restores the texts of cells 1 to 30, which the clearing phase
                            ' blanked; a blank cell would otherwise only show the hint when
                            ' clicked in the new round.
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
                            ' Hides the help button and every lbRaad hint so that the new round
                            ' starts with only the instruction visible.
                            btHulp.Visible = False
                            lbRaad0.Visible = False
                            lbRaad1.Visible = False
                            lbRaad2.Visible = False
                            lbRaad3.Visible = False
                            lbRaad4.Visible = False
                            lbRaad5.Visible = False
                            lbRaad6.Visible = False

                        Else
                            ' Scoring click in round lbTel1 "1": 20 = 2 × 10. It shows goed3
                            ' without hiding goed1 or goed2 and writes to lbRaad4.
                            If lbTel1.Text = "1" And pic20.Visible = False Then
                                lb20.ForeColor = Color.Blue
                                pic20.Visible = True
                                lbKlik.Visible = True
                                fout1.Visible = False
                                goed3.Visible = True
                                pic0.Visible = False
                                lbRaad4.Text = "20 : 2    =    10"
                                goedx.Visible = True
                            Else
                                ' Clearing step for round lbTel1 "3", target 30, allowed only once
                                ' lb16 is blank.
                                If Totaal = "30" And lbTel1.Text = "3" Then
                                    lb20.Text = ""
                                    lb20.ForeColor = Color.Red
                                    lbKlik.Visible = False
                                    pic0.Visible = False
                                    lbInfo1.Visible = True
                                    lbInfo2.Visible = False
                                    lbRaad6.Visible = False
                                    lbRaad2.Visible = False
                                Else
                                    ' Round lbTel1 "3" scoring: 20 = 4 × 5, written to lbRaad2
                                    ' with goed1.
                                    If lbTel1.Text = "3" And pic20.Visible = False Then
                                        lb20.ForeColor = Color.Blue
                                        pic20.Visible = True
                                        lbKlik.Visible = True
                                        fout1.Visible = False
                                        goed1.Visible = True
                                        goed2.Visible = False
                                        pic0.Visible = False
                                        lbRaad2.Text = "20 : 4    =    5"
                                        goedx.Visible = True
                                    Else
                                        ' Clearing step for round lbTel1 "4", target 40, once lb15
                                        ' is blank.
                                        If Totaal = "40" And lbTel1.Text = "4" Then
                                            lb20.Text = ""
                                            lb20.ForeColor = Color.Red
                                            lbKlik.Visible = False
                                            pic0.Visible = False
                                            lbInfo1.Visible = True
                                            lbInfo2.Visible = False
                                            lbRaad6.Visible = False
                                            lbRaad2.Visible = False
                                        Else
                                            ' Round lbTel1 "4" scoring: 20 = 5 × 4, written to
                                            ' lbRaad4 with goed2.
                                            If lbTel1.Text = "4" And pic20.Visible = False Then
                                                lb20.ForeColor = Color.Blue
                                                pic20.Visible = True
                                                lbKlik.Visible = True
                                                fout1.Visible = False
                                                goed2.Visible = True
                                                goed1.Visible = False
                                                pic0.Visible = False
                                                lbRaad4.Text = "20 : 5    =    4"
                                                goedx.Visible = True
                                            Else
                                                ' Clearing steps for rounds lbTel3 "2", lbTel3 "3"
                                                ' and lbTel4 "4". As in cell 18, they leave the
                                                ' colour unchanged and also hide lbRaad5, lbRaad0,
                                                ' fout1 and btHulp.
                                                If Totaal = "20" And lbTel3.Text = "2" Then
                                                    lb20.Text = ""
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
                                                    If Totaal = "30" And lbTel3.Text = "3" Then
                                                        lb20.Text = ""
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
                                                        If Totaal = "40" And lbTel4.Text = "4" Then
                                                            lb20.Text = ""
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
                                                            ' Reached by every unmatched click, including any
                                                            ' click on 20 in round lbTel1 "2", for which this
                                                            ' handler has no scoring or clearing branch.
                                                            fout1.Visible = True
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
    End Sub

End Class
