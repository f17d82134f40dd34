' Runs one screen of a series of subtraction exercises whose minuends lie between 11 and 18: a
' timer counts upward into lbTijd1 once the series is active, and the exercise button rebuilds the
' screen for the next task. Shared state is held in the text of the labels lbTel1 to lbTel5 and
' lbTel7, which act as counters, and in Chrono, which the timer advances. btOef_Click works in a
' fixed order. It first resets the red, sandy and blue block rows and hides helper controls. It
' then picks a mode from lbTel2 and finally shows the block counts and numbers for the task chosen
' by whichever counter holds 11, 21 and so on up to 91, so later steps build on the state the
' reset left.
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing until lbTel7 holds text that sorts after "0" and v1 is not empty. The check is
    ''' a string comparison, so "" and "0" fail while "1" or "21" pass. Once active, every tick
    ''' hides the info labels, shows hulp1 to hulp4 and advances the count, so what one step means
    ''' depends on the interval of tChrono.
    ''' </summary>
    Private Sub tChrono_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tChrono.Tick
        If lbTel7.Text > "0" And v1.Text <> "" Then
            lbTijd1.Visible = True
            lbSec.Visible = True
            lbTijd1.Text = Chrono
            ' Chrono is kept outside this handler, so the count continues from wherever the
            ' previous tick left it. For example, three active ticks starting from 0 leave lbTijd1
            ' showing 3.
            Chrono = Chrono + 1
            lbTijd1.Text = Chrono
            info1a.Visible = False
            info2a.Visible = False
            hulp1.Visible = True
            hulp2.Visible = True
            hulp3.Visible = True
            hulp4.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The two instruction lines are set first on every click, and may be overwritten further down
    ''' when lbTel4 or lbTel5 is active.
    ''' </summary>
    Private Sub btOef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click
        raad0.Text = "Vul op de plaats van het vraagteken"
        raad0b.Text = "het juiste getal in door op het juiste cijfer te klikken."
        'om eventueel weg te laten in het laatste scherm van de reeks
        If lbTel1.Text > "0" Or lbTel2.Text > "0" Or lbTel3.Text > "0" Then
            ' This reset only runs when one of the first three counters sorts after "0" as a
            ' string. It shows all ten red blocks, hides the sandy and blue rows, clears the sum
            ' fields and gives the baseline that the per-counter branches below trim or extend.
            Rood1.BackColor = Color.Red
            Rood2.BackColor = Color.Red
            Rood3.BackColor = Color.Red
            Rood4.BackColor = Color.Red
            Rood5.BackColor = Color.Red
            Rood6.BackColor = Color.Red
            Rood7.BackColor = Color.Red
            Rood8.BackColor = Color.Red
            Rood9.BackColor = Color.Red
            Rood10.BackColor = Color.Red
            'uitlijnen met de blauwe maatstaf
            Rood1.BorderStyle = BorderStyle.None
            Rood2.BorderStyle = BorderStyle.None
            Rood3.BorderStyle = BorderStyle.None
            Rood4.BorderStyle = BorderStyle.None
            Rood5.BorderStyle = BorderStyle.None
            Rood6.BorderStyle = BorderStyle.None
            Rood7.BorderStyle = BorderStyle.None
            Rood8.BorderStyle = BorderStyle.None
            Rood9.BorderStyle = BorderStyle.None
            Rood10.BorderStyle = BorderStyle.None
            Rood1.Visible = True
            Rood2.Visible = True
            Rood3.Visible = True
            Rood4.Visible = True
            Rood5.Visible = True
            Rood6.Visible = True
            Rood7.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            ' The sandy blocks are recoloured and hidden here so that the later branches only have
            ' to switch on the first few of them.
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel3.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            Geel5.BackColor = Color.SandyBrown
            Geel6.BackColor = Color.SandyBrown
            Geel7.BackColor = Color.SandyBrown
            Geel8.BackColor = Color.SandyBrown
            Geel9.BackColor = Color.SandyBrown
            Geel10.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel3.BorderStyle = BorderStyle.None
            Geel4.BorderStyle = BorderStyle.None
            Geel5.BorderStyle = BorderStyle.None
            Geel6.BorderStyle = BorderStyle.None
            Geel7.BorderStyle = BorderStyle.None
            Geel8.BorderStyle = BorderStyle.None
            Geel9.BorderStyle = BorderStyle.None
            Geel10.BorderStyle = BorderStyle.None
            Geel1.Visible = False
            Geel2.Visible = False
            Geel3.Visible = False
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            ' The blue row is hidden here and shown again only by the lbTel4 branch further down.
            blauw1.BorderStyle = BorderStyle.None
            blauw2.BorderStyle = BorderStyle.None
            blauw3.BorderStyle = BorderStyle.None
            blauw4.BorderStyle = BorderStyle.None
            blauw5.BorderStyle = BorderStyle.None
            blauw6.BorderStyle = BorderStyle.None
            blauw7.BorderStyle = BorderStyle.None
            blauw8.BorderStyle = BorderStyle.None
            blauw9.BorderStyle = BorderStyle.None
            blauw10.BorderStyle = BorderStyle.None
            blauw1.Visible = False
            blauw2.Visible = False
            blauw3.Visible = False
            blauw4.Visible = False
            blauw5.Visible = False
            blauw6.Visible = False
            blauw7.Visible = False
            blauw8.Visible = False
            blauw9.Visible = False
            blauw10.Visible = False
            btOef.Visible = False
            KlikX.Visible = False
            goed3a.Visible = False
            ' term1 gets the question mark but stays hidden, because the reset layout puts the
            ' question on AT. The odd lbTel2 branch below reveals term1 again.
            term1.Text = "?"
            Panel1b1.Visible = False
            Panel1c2.Visible = False
            panel1c3.Visible = False
            lijn0.Visible = False
            min1.Visible = False
            min2.Visible = False
            min3.Visible = False
            min4.Visible = False
            plus1.Visible = False
            plus2.Visible = False
            plus3.Visible = False
            plus4.Visible = False
            is1.Visible = False
            stok1.Visible = True
            aftrekker.Visible = False
            tot10.Visible = False
            tienT.Text = ""
            tienE.Text = ""
            AE.Text = ""
            somE.Text = ""
            btHulp.Visible = False
            splits.Visible = False
            af10.Visible = False
            verschil.Visible = False
            raam5.Visible = False
            raam6.Visible = False
            raam7.Visible = False
            raam8.Visible = False
            stok2.Visible = False
            stok3.Visible = False
            stok4.Visible = False
            stok5.Visible = False
            stok6.Visible = False
            stok7.Visible = False
            Streep1.Visible = False
            Streep2.Visible = False
            Streep3.Visible = False
            Streep4.Visible = False
            Streep5.Visible = False
            Streep6.Visible = False
            ' The reset ends in the layout with AT as the question, Panel1c1 and stok1 shown. The
            ' lbTel2 check that follows keeps or swaps this layout.
            AT.Text = "?"
            term1.Visible = False
            Panel1c1.Visible = True
        End If
        ' The values 21, 41, 61 and 81 select the mode whose title says to take away down to 10
        ' first, with AT as the question. Any value in neither list leaves the layout and Titel as
        ' they were.
        If lbTel2.Text = "21" Or lbTel2.Text = "41" Or lbTel2.Text = "61" Or lbTel2.Text = "81" Then
            AT.Text = "?"
            term1.Visible = False
            Panel1c1.Visible = True
            stok1.Visible = True
            Titel.Text = "Ik doe eerst af tot 10."
        ElseIf lbTel2.Text = "11" Or lbTel2.Text = "31" Or lbTel2.Text = "51" Or lbTel2.Text = "71" Or lbTel2.Text = "91" Then
            ' For 11, 31, 51, 71 and 91 the layout flips: term1 carries the question, Panel1c1 and
            ' stok1 are hidden and stok7 is shown. This overrides what the reset set just before.
            term1.Text = "?"
            term1.Visible = True
            Panel1c1.Visible = False
            stok1.Visible = False
            stok7.Visible = True
            Titel.Text = "Ik doe eerst bij tot 10."
        End If
        ' The label text is compared with the integer 0, which converts the text to a number, so
        ' lbTel4 must hold numeric text. Any nonzero value shows all ten sandy and blue blocks,
        ' blanks the step fields and leaves splits1d1 as the question.
        If lbTel4.Text <> 0 Then
            raad0.Text = "Vul in op de plaats van het vraagteken"
            raad0b.Text = "Hoeveel doe je eerst af ?"
            btOef.Visible = False
            goed3a.Visible = False
            KlikX.Visible = False
            Streep1.Visible = False
            Streep2.Visible = False
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True
            Geel9.Visible = True
            Geel10.Visible = True
            blauw1.Visible = True
            blauw2.Visible = True
            blauw3.Visible = True
            blauw4.Visible = True
            blauw5.Visible = True
            blauw6.Visible = True
            blauw7.Visible = True
            blauw8.Visible = True
            blauw9.Visible = True
            blauw10.Visible = True
            verschil1d1.Text = ""
            splits1d1.Text = "?"
            splits1d2.Text = ""
            splits1d3.Text = ""
            tien1d1.Text = ""
            een1d1.Text = ""
            min1d1.Text = ""
            min1d2.Text = ""
        End If
        'de bewerkingen laten verschijnen in de intro van de liggende reeks
        If lbTel5.Text <> 0 Then
            ' This uses the same numeric comparison as the lbTel4 branch, but it hides goed3b
            ' instead of goed3a and clears the fields of the horizontal layout, with tot10b
            ' holding the question mark.
            raad0.Text = "Vul in op de plaats van het vraagteken"
            raad0b.Text = "Hoeveel doe je eerst af ?"
            btOef.Visible = False
            goed3b.Visible = False
            KlikX.Visible = False
            Streep1.Visible = False
            Streep2.Visible = False
            tot10b.Text = "?"
            tienT1b.Text = ""
            tienE1b.Text = ""
            tienTx.Text = ""
            tienEx.Text = ""
            af10b.Text = ""
            verschil1b.Text = ""
            verschil2b.Text = ""
            aftrektal2b.Text = ""
            aftrekker2b.Text = ""
        End If
        'getallenreeks voor de weergave bij Geel na de naam Geel
        If lbTel1.Text = "11" Then
            ' Each value shows the first N sandy blocks: 11 shows 2, 21 shows 7, 31 shows 3, 41
            ' shows 6, 51 shows 4, 61 shows 8, 71 shows 1, 81 shows 5 and 91 shows 3. These
            ' branches only set Visible to True, so they count on the reset having hidden all ten
            ' first.
            Geel1.Visible = True
            Geel2.Visible = True
        ElseIf lbTel1.Text = "21" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
        ElseIf lbTel1.Text = "31" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
        ElseIf lbTel1.Text = "41" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
        ElseIf lbTel1.Text = "51" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
        ElseIf lbTel1.Text = "61" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True
        ElseIf lbTel1.Text = "71" Then
            Geel1.Visible = True
        ElseIf lbTel1.Text = "81" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
        ElseIf lbTel1.Text = "91" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
        End If
        ' Odd values trim the red row from the top end: 11 hides Rood10 and leaves 9, 31 and 51
        ' leave 6, 71 leaves 4, and 91 leaves 7. Even values instead show 5, 3, 2 or 4 sandy
        ' blocks. The trimming only yields these counts because the reset made all ten red blocks
        ' visible.
        If lbTel2.Text = "11" Then
            Rood10.Visible = False
        ElseIf lbTel2.Text = "21" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
        ElseIf lbTel2.Text = "31" Then
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "41" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
        ElseIf lbTel2.Text = "51" Then
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "61" Then
            Geel1.Visible = True
            Geel2.Visible = True
        ElseIf lbTel2.Text = "71" Then
            Rood5.Visible = False
            Rood6.Visible = False
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "81" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
        ElseIf lbTel2.Text = "91" Then
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        End If
        ' lbTel3 follows the same pattern: 11 shows 3 sandy blocks, 21 and 31 show 1, 41 and 51
        ' show 6, 61 and 71 show 4, and 81 and 91 show 2.
        If lbTel3.Text = "11" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
        ElseIf lbTel3.Text = "21" Then
            Geel1.Visible = True
        ElseIf lbTel3.Text = "31" Then
            Geel1.Visible = True
        ElseIf lbTel3.Text = "41" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
        ElseIf lbTel3.Text = "51" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
        ElseIf lbTel3.Text = "61" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
        ElseIf lbTel3.Text = "71" Then
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
        ElseIf lbTel3.Text = "81" Then
            Geel1.Visible = True
            Geel2.Visible = True
        ElseIf lbTel3.Text = "91" Then
            Geel1.Visible = True
            Geel2.Visible = True
        End If
        'de omgekeerde bewerking
        If lbTel4.Text = "11" Then
            ' Each value fixes the minuend and subtrahend shown in the d1 fields, for example 14
            ' and 5 for 11, and 18 and 9 for 81. Any value outside 11 to 91 in steps of ten leaves
            ' the previous pair in place.
            aftrektal1d1.Text = "14"
            aftrekker1d1.Text = "5"
        ElseIf lbTel4.Text = "21" Then
            aftrektal1d1.Text = "13"
            aftrekker1d1.Text = "8"
        ElseIf lbTel4.Text = "31" Then
            aftrektal1d1.Text = "12"
            aftrekker1d1.Text = "9"
        ElseIf lbTel4.Text = "41" Then
            aftrektal1d1.Text = "13"
            aftrekker1d1.Text = "6"
        ElseIf lbTel4.Text = "51" Then
            aftrektal1d1.Text = "13"
            aftrekker1d1.Text = "9"
        ElseIf lbTel4.Text = "61" Then
            aftrektal1d1.Text = "16"
            aftrekker1d1.Text = "9"
        ElseIf lbTel4.Text = "71" Then
            aftrektal1d1.Text = "12"
            aftrekker1d1.Text = "4"
        ElseIf lbTel4.Text = "81" Then
            aftrektal1d1.Text = "18"
            aftrekker1d1.Text = "9"
        ElseIf lbTel4.Text = "91" Then
            aftrektal1d1.Text = "14"
            aftrekker1d1.Text = "8"
        End If
        ' lbTel5 picks the sum written in oef and copies its first number into aftrektal1b, so 41
        ' gives "16 - 8" and 16. The two strings are typed separately, so changing a task means
        ' editing both to keep them matching.
        If lbTel5.Text = "11" Then
            oef.Text = "15 - 9"
            aftrektal1b.Text = "15"
        ElseIf lbTel5.Text = "21" Then
            oef.Text = "17 - 8"
            aftrektal1b.Text = "17"
        ElseIf lbTel5.Text = "31" Then
            oef.Text = "11 - 7"
            aftrektal1b.Text = "11"
        ElseIf lbTel5.Text = "41" Then
            oef.Text = "16 - 8"
            aftrektal1b.Text = "16"
        ElseIf lbTel5.Text = "51" Then
            oef.Text = "13 - 7"
            aftrektal1b.Text = "13"
        ElseIf lbTel5.Text = "61" Then
            oef.Text = "11 - 5"
            aftrektal1b.Text = "11"
        ElseIf lbTel5.Text = "71" Then
            oef.Text = "14 - 6"
            aftrektal1b.Text = "14"
        ElseIf lbTel5.Text = "81" Then
            oef.Text = "12 - 8"
            aftrektal1b.Text = "12"
        ElseIf lbTel5.Text = "91" Then
            oef.Text = "11 - 9"
            aftrektal1b.Text = "11"
        End If
    End Sub

End Class
