' Handles clicks on the number labels 45 to 49 of the hundred field, and judges each click against
' the exercise described by the lbTel labels and the shared Totaal value. Each handler is one
' Select Case True, so the first matching Case wins and the order of the cases carries the logic:
' blank label, repeat click, skipped number, blanking, acceptance, and finally the error branch.
' An accepted number turns blue and its pic overlay becomes visible, and a division sum appears in
' lbRaad2 or lbRaad4; later clicks test that overlay to detect a repeat. When Totaal reaches the
' value for the exercise, clicks blank labels instead, and a label with empty Text only shows
' lbRaad2 and pic0. Totaal is only read in these handlers, never changed.
Option Explicit On
Imports System.Data.SqlServerCe

Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 45 is accepted in three exercises: with lbTel1 "4" as 45 : 5 = 9, with lbTel2 "4" as 45 : 9
    ''' = 5, and with lbTel4 "1" as 45 : 7 = 6 rest 3, because 7 × 6 + 3 = 45.
    ''' </summary>
    Private Sub lb45_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb45.Click


        ' Select Case True compares each Case expression with True in turn, so moving a Case
        ' changes which clicks can reach it.
        Select Case True


            ' An empty Text means this label was already blanked by one of the Totaal cases below,
            ' so no other case is considered for it.
            Case lb45.Text = ""
                lbRaad2.Visible = True
                pic0.Visible = True

            ' A visible pic45 marks 45 as already accepted. This check is tested before the Totaal
            ' cases, so it also takes priority over blanking.
            Case ((lbTel1.Text = "4" And pic45.Visible = True) Or (lbTel2.Text = "4" And pic45.Visible = True) Or (lbTel4.Text = "1" And pic45.Visible = True))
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

            ' Blanking must run in ascending order. With Totaal "40" and lbTel1 "4", 45 may only
            ' be blanked after lb40 is empty, and with lbTel2 "4" only after lb36 is empty. The
            ' Totaal "30" pairs work the same way. Otherwise the user is told not to skip numbers.
            Case ((Totaal = "40" And lb40.Text <> "" And lbTel1.Text = "4") Or (Totaal = "40" And lb36.Text <> "" And lbTel2.Text = "4") Or (Totaal = "30" And lb40.Text <> "" And lbTel3.Text = "3") Or (Totaal = "30" And lb36.Text <> "" And lbTel4.Text = "3"))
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


            ' This case is reached only when lb40 is already empty, so blanking 45 here continues
            ' the ascending pass; the label is also coloured red.
            Case Totaal = "40" And lbTel1.Text = "4"
                lb45.Text = ""
                lb45.ForeColor = Color.Red
                lbKlik.Visible = False
                pic0.Visible = False
                lbInfo1.Visible = True
                lbInfo2.Visible = False
                lbRaad6.Visible = False
                lbRaad2.Visible = False


            ' The blue colour and the visible pic45 record the hit, and the repeat check above
            ' reads them on the next click.
            Case lbTel1.Text = "4" And pic45.Visible = False
                lb45.ForeColor = Color.Blue
                pic45.Visible = True
                lbKlik.Visible = True
                fout1.Visible = False
                goed1.Visible = True
                goed2.Visible = False
                pic0.Visible = False
                lbRaad2.Text = "45 : 5    =    9"
                goedx.Visible = True


            Case Totaal = "40" And lbTel2.Text = "4"
                lb45.Text = ""
                lb45.ForeColor = Color.Red
                lbKlik.Visible = False
                pic0.Visible = False
                lbInfo1.Visible = True
                lbInfo2.Visible = False
                lbRaad6.Visible = False
                lbRaad2.Visible = False


            Case lbTel2.Text = "4" And pic45.Visible = False
                lb45.ForeColor = Color.Blue
                pic45.Visible = True
                lbKlik.Visible = True
                fout1.Visible = False
                goed1.Visible = True
                goed2.Visible = False
                pic0.Visible = False
                lbRaad2.Text = "45 : 9    =    5"
                goedx.Visible = True


            ' Unlike the lbTel1 and lbTel2 blanking cases, this one leaves the colour unchanged
            ' and also hides btHulp, fout1, lbRaad0 and lbRaad5.
            Case Totaal = "30" And lbTel3.Text = "3"
                lb45.Text = ""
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


            ' The Totaal <> "10" test keeps this acceptance from applying when Totaal equals "10".
            Case lbTel4.Text = "1" And Totaal <> "10" And pic45.Visible = False
                lb45.ForeColor = Color.Blue
                pic45.Visible = True
                lbKlik.Visible = True
                fout1.Visible = False
                goed1.Visible = True
                goed2.Visible = False
                pic0.Visible = False
                lbRaad2.Text = "45 : 7    =    6 en rest 3"
                goedx.Visible = True

            Case Totaal = "30" And lbTel4.Text = "3"
                lb45.Text = ""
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

            ' Any click that matches none of the cases above, such as 45 in an exercise where it
            ' is not an answer, shows both error markers.
            Case Else
                fout1.Visible = True
                foutx.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' 46 is accepted only in the lbTel3 "3" exercise, as 46 : 5 = 9 rest 1 (5 × 9 + 1 = 46). Its
    ''' sum goes to lbRaad4, with goed3 instead of goed1.
    ''' </summary>
    Private Sub lb46_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb46.Click

        Select Case True


            Case lb46.Text = ""
                lbRaad2.Visible = True
                pic0.Visible = True


            Case lbTel3.Text = "3" And pic46.Visible = True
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

            ' This case comes before the acceptance case. So while Totaal is below "29", a click
            ' on 46 in this exercise shows both lbInfo messages, addressed with the name from
            ' tbNaam, and 46 is not accepted.
            Case Totaal < "29" And lbTel3.Text = "3"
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
                lbInfo1.Text = tbNaam.Text & ", je hebt niet op alle getallen geklikt die 1 als rest hebben als je ze door 5 deelt. "
                lbInfo2.Text = "Klik op de ontbrekende getallen tot je 30 punten hebt."

            ' Needs Totaal other than "30" and a hidden pic46. Unlike the other acceptances in
            ' this file, it hides lbKlik.
            Case lbTel3.Text = "3" And Totaal <> "30" And pic46.Visible = False
                lb46.ForeColor = Color.Blue
                pic46.Visible = True
                lbKlik.Visible = False
                fout1.Visible = False
                goed3.Visible = True
                pic0.Visible = False
                lbRaad4.Text = "46 : 5    =    9 en rest 1"
                goedx.Visible = True


            Case Else
                fout1.Visible = True
                foutx.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' 47 has no accepting or blanking case, so any click on it while it still has text goes to the
    ''' error markers.
    ''' </summary>
    Private Sub lb47_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb47.Click

        Select Case True

            Case lb47.Text = ""
                lbRaad2.Visible = True
                pic0.Visible = True

            Case Else
                fout1.Visible = True
                foutx.Visible = True
        End Select
    End Sub

    ''' <summary>
    ''' 48 is accepted in three exercises: with lbTel2 "1" as 48 : 6 = 8, with lbTel2 "3" as 48 : 8
    ''' = 6, and with lbTel4 "3" as 48 : 9 = 5 rest 3. Each sum is shown in lbRaad4 with goed2.
    ''' </summary>
    Private Sub lb48_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb48.Click

        Select Case True


            Case lb48.Text = ""
                lbRaad2.Visible = True
                pic0.Visible = True


            ' The repeat check is keyed to the same lbTel values under which 48 can be accepted.
            Case (lbTel2.Text = "1" And pic48.Visible = True) Or (lbTel2.Text = "3" And pic48.Visible = True) Or (lbTel4.Text = "3" And pic48.Visible = True)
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

            ' Each end total is paired with the label that must be blank before 48: lb42 for
            ' Totaal "10" with lbTel2 "1" and for Totaal "40" with lbTel3 "4", and lb40 for Totaal
            ' "30" with lbTel2 "3" and for Totaal "20" with lbTel4 "2".
            Case (Totaal = "10" And lb42.Text <> "" And lbTel2.Text = "1") Or (Totaal = "30" And lb40.Text <> "" And lbTel2.Text = "3") Or (Totaal = "40" And lb42.Text <> "" And lbTel3.Text = "4") Or (Totaal = "20" And lb40.Text <> "" And lbTel4.Text = "2")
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

            ' The end total depends on the exercise: "10" starts blanking for lbTel2 "1", while
            ' "30" does so for lbTel2 "3" further down.
            Case Totaal = "10" And lbTel2.Text = "1"
                lb48.Text = ""
                lb48.ForeColor = Color.Red
                lbKlik.Visible = False
                pic0.Visible = False
                lbInfo1.Visible = True
                lbInfo2.Visible = False
                lbRaad6.Visible = False
                lbRaad2.Visible = False


            ' Comes after the Totaal "10" case, so with lbTel2 "1" the number 48 is accepted only
            ' while Totaal is not "10".
            Case lbTel2.Text = "1" And pic48.Visible = False
                lb48.ForeColor = Color.Blue
                pic48.Visible = True
                lbKlik.Visible = True
                lbKlik.Visible = True
                fout1.Visible = False
                goed2.Visible = True
                goed1.Visible = False
                pic0.Visible = False
                lbRaad4.Text = "48 : 6    =    8"
                goedx.Visible = True


            Case Totaal = "30" And lbTel2.Text = "3"
                lb48.Text = ""
                lb48.ForeColor = Color.Red
                lbKlik.Visible = False
                pic0.Visible = False
                lbInfo1.Visible = True
                lbInfo2.Visible = False
                lbRaad6.Visible = False
                lbRaad2.Visible = False

            Case lbTel2.Text = "3" And pic48.Visible = False
                lb48.ForeColor = Color.Blue
                pic48.Visible = True
                lbKlik.Visible = True
                fout1.Visible = False
                goed2.Visible = True
                goed1.Visible = False
                pic0.Visible = False
                lbRaad4.Text = "48 : 8    =    6"
                goedx.Visible = True

            Case Totaal = "40" And lbTel3.Text = "4"
                lb48.Text = ""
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

            Case Totaal = "20" And lbTel4.Text = "2"
                lb48.Text = ""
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

            ' The Totaal <> "30" test keeps this acceptance from applying when Totaal equals "30";
            ' 9 × 5 + 3 = 48.
            Case lbTel4.Text = "3" And Totaal <> "30" And pic48.Visible = False
                lb48.ForeColor = Color.Blue
                pic48.Visible = True
                lbKlik.Visible = True
                fout1.Visible = False
                goed2.Visible = True
                goed1.Visible = False
                pic0.Visible = False
                lbRaad4.Text = "48 : 9    =    5 en rest 3"
                goedx.Visible = True

            Case Else
                fout1.Visible = True
                foutx.Visible = True
        End Select
    End Sub


    ''' <summary>
    ''' 49 is accepted with lbTel2 "2" as 49 : 7 = 7 and with lbTel3 "4" as 49 : 6 = 8 rest 1. Both
    ''' sums are shown in lbRaad2 with goed1.
    ''' </summary>
    Private Sub lb49_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb49.Click

        Select Case True

            Case lb49.Text = ""
                lbRaad2.Visible = True
                pic0.Visible = True


            ' Both repeat conditions rely on pic49, which only the two acceptance cases below make
            ' visible.
            Case (lbTel2.Text = "2" And pic49.Visible = True) Or (lbTel3.Text = "4" And pic49.Visible = True)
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

            ' Both guards need lb42 to be blank before 49 can be blanked: at Totaal "20" with
            ' lbTel2 "2", and at Totaal "10" with lbTel4 "1".
            Case (Totaal = "20" And lb42.Text <> "" And lbTel2.Text = "2") Or (Totaal = "10" And lb42.Text <> "" And lbTel4.Text = "1")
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


            Case Totaal = "20" And lbTel2.Text = "2"
                lb49.Text = ""
                lb49.ForeColor = Color.Red
                lbKlik.Visible = False
                pic0.Visible = False
                lbInfo1.Visible = True
                lbInfo2.Visible = False
                lbRaad6.Visible = False
                lbRaad2.Visible = False

            Case lbTel2.Text = "2" And pic49.Visible = False
                lb49.ForeColor = Color.Blue
                pic49.Visible = True
                lbKlik.Visible = True
                fout1.Visible = False
                goed1.Visible = True
                goed2.Visible = False
                pic0.Visible = False
                lbRaad2.Text = "49 : 7    =    7"
                goedx.Visible = True


            ' The Totaal <> "40" test keeps this acceptance from applying when Totaal equals "40";
            ' 6 × 8 + 1 = 49.
            Case lbTel3.Text = "4" And Totaal <> "40" And pic49.Visible = False
                lb49.ForeColor = Color.Blue
                pic49.Visible = True
                lbKlik.Visible = True
                fout1.Visible = False
                goed1.Visible = True
                goed2.Visible = False
                pic0.Visible = False
                lbRaad2.Text = "49 : 6    =    8 en rest 1"
                goedx.Visible = True

            ' Blanks 49 for lbTel4 "1" at Totaal "10" without changing its colour, and hides
            ' btHulp and fout1 as well.
            Case Totaal = "10" And lbTel4.Text = "1"
                lb49.Text = ""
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


            ' Covers every other click on a label that still has text, including any exercise in
            ' which 49 is not an answer.
            Case Else
                fout1.Visible = True
                foutx.Visible = True

        End Select

    End Sub
End Class
