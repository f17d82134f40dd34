' Click handlers for the squares 21 to 24 of the form's hundred field. Each reads shared state
' (lbTel1 to lbTel4, Totaal, the squares' texts and the picNN markers) and runs exactly one branch
' of its If/ElseIf chain. A hit turns the square blue, shows its picNN marker and writes a
' division sum into lbRaad2 or lbRaad4. A square at the Totaal limit is emptied instead, and later
' handlers read that through its empty Text, while anything unmatched shows fout1 and foutx. Skip
' checks read earlier squares such as lb18 and lb21, so those must be emptied before a later
' square can be.
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on 21. The order of the branches matters. An emptied label is checked first,
    ''' then a repeat click, then a skipped number, then the past-the-limit clear, and only then
    ''' scoring. A later branch that matches the same state is never reached.
    ''' </summary>
    Private Sub lb21_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles lb21.Click
        ' Once a number has been cleared its text is "", so any further click on it only shows
        ' lbRaad2 and pic0.
        If lb21.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel1.Text = "2" And pic21.Visible = True Or lbTel2.Text = "2" And pic21.Visible = True _
            Or lbTel3.Text = "2" And pic21.Visible = True Or lbTel3.Text = "3" And pic21.Visible = True Or _
            lbTel4.Text = "3" And pic21.Visible = True Then
            ' Reached only while the square still has text and its pic marker is up for one of the
            ' listed lbTel values. And binds tighter than Or, so each And-group is one case.
            ' Nothing is scored again, goedx is left alone, and any sum already in lbRaad2 is
            ' replaced by the repeat message.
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
        ElseIf Totaal = "20" And lb18.Text <> "" And lbTel1.Text = "2" Or Totaal = "20" And lb14.Text <> "" And lbTel2.Text = "2" _
           Or Totaal = "10" And lb18.Text <> "" And lbTel3.Text = "1" Or Totaal = "10" And lb14.Text <> "" And lbTel4.Text = "1" Then
            ' Trace with lbTel1 "2", Totaal "20" and lb18 not yet emptied: the repeat test fails
            ' while pic21 is hidden, and this group matches. The warning shows without changing
            ' lb21, so 21 can still be emptied once lb18 has been.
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
            ' With Totaal "20", lbTel1 "2" and lb18 already empty, 21 is emptied and turned red
            ' instead of scored. From then on the first branch catches every click on it, and
            ' lb24's skip test sees this empty text.
            lb21.Text = ""
            lb21.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel1.Text = "2" And pic21.Visible = False Then
            ' With lbTel1 "2" and Totaal "20", the skip or clear branch above has always taken the
            ' click, so this hit runs only for other Totaal values.
            lb21.ForeColor = Color.Blue
            pic21.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            ' goed1 and goed2 are shown one at a time: each hit turns one on and the other off.
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            ' Sums scored with goed1 go into lbRaad2, and those scored with goed2 go into lbRaad4.
            ' Each handler keeps this pairing.
            lbRaad2.Text = "21 : 3    =    7"
            ' goedx is set by every hit and is touched by neither the clear nor the repeat
            ' branches.
            goedx.Visible = True
        ElseIf Totaal = "20" And lbTel2.Text = "2" Then
            lb21.Text = ""
            lb21.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel2.Text = "2" And pic21.Visible = False Then
            lb21.ForeColor = Color.Blue
            pic21.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "21 : 7    =    3"
            goedx.Visible = True
        ElseIf Totaal = "10" And lbTel3.Text = "1" Then
            ' Unlike the lbTel1 and lbTel2 clears, this one leaves ForeColor as it is and also
            ' hides lbRaad5, lbRaad0, fout1 and btHulp.
            lb21.Text = ""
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
        ElseIf lbTel3.Text = "2" And Not Totaal = "20" And pic21.Visible = False Then
            ' The Not applies to the whole comparison because = binds tighter than Not. With
            ' Totaal "20" and lbTel3 "2", no branch here matches, so the click reaches the fout
            ' branch.
            lb21.ForeColor = Color.Blue
            pic21.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            ' Worked example: 4 × 5 = 20, and 21 − 20 = 1, so the remainder is 1.
            lbRaad4.Text = "21 : 4    =    5 en rest 1"
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And Not Totaal = "30" And pic21.Visible = False Then
            lb21.ForeColor = Color.Blue
            pic21.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            ' Worked example: 5 × 4 = 20, leaving 1. This lbTel3 case scores with goed1, so its
            ' sum goes to lbRaad2, while the lbTel3 "2" case above uses lbRaad4.
            lbRaad2.Text = "21 : 5  =  4 en rest 1"
            goedx.Visible = True
        ElseIf Totaal = "10" And lbTel4.Text = "1" Then
            ' On its own, lbTel4 "1" never scores 21. Totaal "10" clears it once lb14 is empty,
            ' and any other Totaal falls through to the fout branch.
            lb21.Text = ""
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
        ElseIf lbTel4.Text = "3" And Not Totaal = "30" And pic21.Visible = False Then
            lb21.ForeColor = Color.Blue
            pic21.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            ' Worked example: 9 × 2 = 18, and 21 − 18 = 3.
            lbRaad2.Text = "21 : 9    =    2 en rest 3"
            goedx.Visible = True
        Else : fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles a click on 22. It has only one scoring case, lbTel3 "1", and that case is blocked
    ''' when Totaal is "10".
    ''' </summary>
    Private Sub lb22_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles lb22.Click
        ' 22 has no skip or clear branch, so while it has text the only outcomes are a repeat, the
        ' lbTel3 "1" hit, or fout.
        If lb22.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel3.Text = "1" And pic22.Visible = True Then
            ' Unlike the repeat branches for 21 and 24, this one also hides lbInfo1 and lbInfo2.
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
        ElseIf lbTel3.Text = "1" And Not Totaal = "10" And pic22.Visible = False Then
            ' With Totaal "10" and lbTel3 "1", 22 is neither cleared nor scored, so the click
            ' falls through to the fout branch.
            lb22.ForeColor = Color.Blue
            pic22.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            ' Worked example: 3 × 7 = 21, leaving a remainder of 1.
            lbRaad4.Text = "22 : 3    =    7 en rest 1"
            goedx.Visible = True
        Else : fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles a click on 23. It scores only when lbTel4 is "4" and Totaal is not "40".
    ''' </summary>
    Private Sub lb23_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles lb23.Click
        If lb23.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel4.Text = "4" And pic23.Visible = True Then
            ' Only the hit branch below sets pic23 in these handlers, so this repeat message can
            ' only appear after a hit on 23.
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
        ElseIf lbTel4.Text = "4" And Not Totaal = "40" And pic23.Visible = False Then
            lb23.ForeColor = Color.Blue
            pic23.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            ' Worked example: 10 × 2 = 20, leaving a remainder of 3.
            lbRaad2.Text = "23 : 10    =    2 en rest 3"
            goedx.Visible = True
        Else : fout1.Visible = True
            ' With Totaal "40", or with lbTel4 holding anything other than "4", a click on 23 ends
            ' here.
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles a click on 24. For each lbTel digit there is a clear branch, tied to one Totaal
    ''' value, placed before the matching scoring branch. The clear must win when 24 lies past that
    ''' limit.
    ''' </summary>
    Private Sub lb24_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles lb24.Click
        If lb24.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel1.Text = "2" And pic24.Visible = True Or lbTel1.Text = "3" And pic24.Visible = True _
            Or lbTel2.Text = "1" And pic24.Visible = True Or lbTel2.Text = "3" And pic24.Visible = True _
            Or lbTel4.Text = "1" And pic24.Visible = True Then
            ' The repeat list covers exactly the lbTel values that can score 24 (lbTel1 "2" or
            ' "3", lbTel2 "1" or "3", lbTel4 "1"). For lbTel3 this handler only ever clears, so
            ' pic24 is never set by it.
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
        ElseIf Totaal = "20" And lb21.Text <> "" And lbTel1.Text = "2" Or Totaal = "30" And lb20.Text <> "" And lbTel1.Text = "3" _
            Or Totaal = "10" And lb18.Text <> "" And lbTel2.Text = "1" Or Totaal = "30" And lb16.Text <> "" And lbTel2.Text = "3" _
            Or Totaal = "10" And lb21.Text <> "" And lbTel3.Text = "1" Or Totaal = "20" And lb20.Text <> "" And lbTel3.Text = "2" _
            Or Totaal = "40" And lb18.Text <> "" And lbTel3.Text = "4" Or Totaal = "20" And lb16.Text <> "" And lbTel4.Text = "2" Then
            ' Each And-group pairs one lbTel value with its Totaal limit and the earlier square
            ' that must already be empty. For example, Totaal "30" with lbTel1 "3" and lb20 not
            ' yet emptied shows the warning. Once lb20 is emptied, the same click reaches the
            ' lbTel1 "3" clear below.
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
            ' For lbTel1 "2", the clear at Totaal "20" comes before the hit, so with that Totaal
            ' 24 is emptied and the lbRaad4 sum below is never written.
            lb24.Text = ""
            lb24.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel1.Text = "2" And pic24.Visible = False Then
            ' Reached for lbTel1 "2" with any Totaal other than "20", and only while pic24 is
            ' hidden.
            lb24.ForeColor = Color.Blue
            pic24.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            ' 24 divides exactly here, so no remainder is shown.
            lbRaad4.Text = "24 : 3    =    8"
            goedx.Visible = True
        ElseIf Totaal = "30" And lbTel1.Text = "3" Then
            lb24.Text = ""
            lb24.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel1.Text = "3" And pic24.Visible = False Then
            lb24.ForeColor = Color.Blue
            pic24.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            ' Worked example: 4 × 6 = 24 exactly. Reached for lbTel1 "3" when Totaal is not "30".
            lbRaad4.Text = "24 : 4    =    6"
            goedx.Visible = True
        ElseIf Totaal = "10" And lbTel2.Text = "1" Then
            lb24.Text = ""
            lb24.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel2.Text = "1" And pic24.Visible = False Then
            lb24.ForeColor = Color.Blue
            pic24.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            ' Worked example: 6 × 4 = 24 exactly. Reached for lbTel2 "1" when Totaal is not "10".
            lbRaad4.Text = "24 : 6    =    4"
            goedx.Visible = True
        ElseIf Totaal = "30" And lbTel2.Text = "3" Then
            lb24.Text = ""
            lb24.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel2.Text = "3" And pic24.Visible = False Then
            lb24.ForeColor = Color.Blue
            pic24.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            ' Worked example: 8 × 3 = 24. This lbTel2 "3" hit uses goed1, so its sum goes to
            ' lbRaad2, while every other hit on 24 uses goed2 and lbRaad4.
            lbRaad2.Text = "24 : 8    =    3"
            goedx.Visible = True
        ElseIf Totaal = "10" And lbTel3.Text = "1" Then
            ' The three lbTel3 clears (Totaal "10", "20" and "40") leave ForeColor unchanged. For
            ' lbTel3 with any other Totaal no branch scores 24, so the click reaches fout.
            lb24.Text = ""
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
        ElseIf Totaal = "20" And lbTel3.Text = "2" Then
            lb24.Text = ""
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
        ElseIf Totaal = "40" And lbTel3.Text = "4" Then
            lb24.Text = ""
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
        ElseIf lbTel4.Text = "1" And Not Totaal = "10" And pic24.Visible = False Then
            ' The Not applies to the comparison. With lbTel4 "1" and Totaal "10", no branch takes
            ' the click, so it reaches fout. Worked example: 7 × 3 = 21, and 24 − 21 = 3.
            lb24.ForeColor = Color.Blue
            pic24.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            ' Worked example: 7 × 3 = 21, and 24 − 21 = 3.
            lbRaad4.Text = "24 : 7    =    3 en rest 3"
            goedx.Visible = True
        ElseIf Totaal = "20" And lbTel4.Text = "2" Then
            ' lbTel4 "2" never scores 24. At Totaal "20" it is emptied here once lb16 is empty,
            ' and at any other Totaal it reaches fout.
            lb24.Text = ""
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
End Class
