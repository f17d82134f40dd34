' Handles one button click in a number-splitting exercise: it puts 1 into the second answer box
' getal2, then checks getal1 against the current stage to show right or wrong feedback. The stage
' is read from the label texts lbTel1 to lbTel8, tested in that order in one If/ElseIf chain, so
' the first condition that holds decides the outcome and later labels are not consulted. A correct
' answer reveals the next klik control, sets raad0 to a sentence such as "5 is 4 en 1" and shows
' purple and blue controls. A wrong, non-empty getal1 clears getal2 and shows fout2 and foutx. The
' labels and getal1 are only read here, except that certain label values are advanced by one.
Partial Public Class splitsingen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on Klik1r.Click. Because VB's And evaluates both operands, every part of a branch test
    ''' is computed even when its first part is already false.
    ''' </summary>
    Private Sub Klik1r_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik1r.Click

        ' getal2 is filled first so that every branch starts from 1 in the second box. The
        ' wrong-answer branches blank it again, so it stays set only on a correct answer, on a
        ' label-advance branch, or when no branch matches.
        getal2.Text = "1"

        ' Stage one expects 3 when lbTel1 reads "2". With getal1 = "3", raad0 becomes "4 is 3 en
        ' 1" and Paars1 to Paars3 plus Blauw4 appear, so the purple count equals getal1 and the
        ' blue control is the added 1.
        If (lbTel1.Text = "2" And getal1.Text = "3") Then

            klik3.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "4    is    3  en  1"
            Paars1.Visible = True

            Paars2.Visible = True
            Paars3.Visible = True
            Blauw4.Visible = True

        ElseIf (lbTel1.Text = "2" And getal1.Text <> "3" And getal1.Text <> "") Then
            ' Any non-empty value other than "3" is wrong here. An empty getal1 skips this branch
            ' and every other wrong-answer branch that tests getal1 <> "".
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf (lbTel1.Text = "4") Then
            ' When lbTel1 already reads "4", the click only advances it to "5" and shows goed2,
            ' ignoring getal1.
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel1.Text > 2) And getal1.Text <> "3" And getal1.Text <> "" Then
            ' lbTel1.Text > 2 compares the label as a number, so values such as "3" or "10" match.
            ' "2" and smaller fall through to the lbTel2 checks.
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True


        ElseIf (lbTel2.Text = "2" And getal1.Text = "4") Then

            ' Stage two repeats the pattern one higher: getal1 must be 4, and the result shows
            ' Paars1 to Paars4 with Blauw5.
            klik4.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "5    is    4  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Blauw5.Visible = True


        ElseIf (lbTel2.Text = "2" And getal1.Text <> "4" And getal1.Text <> "") Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf (lbTel2.Text = "4") Then
            ' The advance value differs per label: "4" for lbTel2 as for lbTel1, then "6", "8",
            ' "3", "7" and "13" for lbTel3 to lbTel7, each raised by one.
            lbTel2.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel2.Text > 2) And getal1.Text <> "4" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf (lbTel3.Text = "2" And getal1.Text = "5") Then

            ' Stage three expects 5 and shows five purple controls and Blauw6.
            klik5.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "6    is    5  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Blauw6.Visible = True


        ElseIf (lbTel3.Text = "2" And getal1.Text <> "5" And getal1.Text <> "") Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf (lbTel3.Text = "6") Then
            lbTel3.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel3.Text > 2) And getal1.Text <> "5" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True


        ElseIf (lbTel4.Text = "2" And getal1.Text = "6") Then

            klik6.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "7    is    6  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Blauw7.Visible = True


        ElseIf (lbTel4.Text = "2" And getal1.Text <> "6" And getal1.Text <> "") Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf (lbTel4.Text = "8") Then
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel4.Text > 2) And getal1.Text <> "6" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True


        ElseIf (lbTel5.Text = "2" And getal1.Text = "7") Then

            klik7.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "8    is    7  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Blauw8.Visible = True


        ElseIf (lbTel5.Text = "2" And getal1.Text <> "7" And getal1.Text <> "") Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf (lbTel5.Text = "3") Then
            ' The equality test on "3" comes before the > 2 test, so lbTel5 = "3" advances to "4"
            ' instead of being reported wrong.
            lbTel5.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel5.Text > 2) And getal1.Text <> "7" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True


        ElseIf (lbTel6.Text = "2" And getal1.Text = "8") Then

            klik8.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "9    is    8  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Paars8.Visible = True
            Blauw9.Visible = True


        ElseIf (lbTel6.Text = "2" And getal1.Text <> "8" And getal1.Text <> "") Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf (lbTel6.Text = "7") Then
            lbTel6.Text = "8"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel6.Text > 2) And getal1.Text <> "8" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf (lbTel7.Text = "2" And getal1.Text = "9") Then

            ' The last correct-answer stage expects 9, giving "10 is 9 en 1" with Paars1 to Paars9
            ' and Blauw10.
            klik9.Visible = True
            goed1.Visible = True
            goedx.Visible = True
            raad0.Text = "10    is    9  en  1"
            Paars1.Visible = True
            Paars2.Visible = True
            Paars3.Visible = True
            Paars4.Visible = True
            Paars5.Visible = True
            Paars6.Visible = True
            Paars7.Visible = True
            Paars8.Visible = True
            Paars9.Visible = True
            Blauw10.Visible = True


        ElseIf (lbTel7.Text = "2" And getal1.Text <> "9" And getal1.Text <> "") Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        ElseIf (lbTel7.Text = "13") Then
            lbTel7.Text = "14"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf (lbTel7.Text > 2) And getal1.Text <> "9" And getal1.Text <> "" Then
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True


        ElseIf (lbTel8.Text > 1) And getal1.Text <> "" Then
            ' lbTel8 has no correct-answer branch here. Once its value is above 1 rather than 2,
            ' any non-empty getal1 is treated as wrong, whatever its value.
            getal2.Text = ""
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub


End Class
