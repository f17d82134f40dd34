' Shows a worked picture of a subtraction across ten when help is asked for. A click makes three
' panels visible. Then, for a fixed list of ten minuend/subtrahend pairs read from aftrektal1d1
' and aftrekker1d1, it marks boxes to show the steps. Each branch splits the subtrahend into the
' minuend's units plus a remainder: Geel boxes matching the units are marked and the rest hidden,
' the remainder is marked counting back from Rood10, and the blauw boxes left visible match the
' subtrahend, with the first units-many given a single border. A marked box always gets a
' DeepSkyBlue background and a Fixed3D border, and pairs not in the list only get the panels
' shown.
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    'hulp
    Private Sub btHulp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btHulp.Click
        ' The panels are made visible before any test, so they appear on every click, including
        ' for pairs that no branch matches, where nothing else changes.
        panel1a1.Visible = True : Panel1a2.Visible = True : Panel1b1.Visible = True 'de getalbeelden bij klik om hulp
        ' Matching uses the exact Text of both boxes, so a value with spaces or a leading zero
        ' matches no branch. And evaluates both comparisons, which only read Text. For 15 − 7: 15
        ' is 10 + 5, so the 5 Geel units are taken first and the remaining 7 − 5 = 2 come off the
        ' Rood end as Rood9 and Rood10, leaving Rood1 to Rood8 unmarked, the answer 8.
        If aftrektal1d1.Text = "15" And aftrekker1d1.Text = "7" Then
            ' Rood boxes are taken from Rood10 downward, so the number marked is aftrekker minus
            ' the minuend's units; no branch hides a Rood box.
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D

            ' Geel1 to Geel5 stand for the units of 15 and are all marked, because the whole units
            ' part is subtracted first.
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel5.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            ' Geel boxes past the units are hidden, so the row shows exactly 15 − 10 = 5.
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            ' The first five blauw boxes, one for each Geel box taken, get a single border that
            ' sets them apart from the ones matching the Rood boxes.
            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            blauw4.BorderStyle = BorderStyle.FixedSingle
            blauw5.BorderStyle = BorderStyle.FixedSingle
            ' Hiding blauw8 to blauw10 leaves blauw1 to blauw7, so seven boxes show the subtrahend
            ' 7 = 5 + 2.
            blauw8.Visible = False
            blauw9.Visible = False
            blauw10.Visible = False

        ElseIf aftrektal1d1.Text = "14" And aftrekker1d1.Text = "5" Then
            ' For 14 − 5 the units are 4, so only 5 − 4 = 1 box comes off the Rood end, Rood10,
            ' leaving 9.
            Rood10.BackColor = Color.DeepSkyBlue
            Rood10.BorderStyle = BorderStyle.Fixed3D

            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            ' Geel5 onward is hidden, leaving four boxes for the units of 14.
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            ' blauw1 to blauw4 match the four Geel boxes; blauw5 is not touched here and stands
            ' for the box taken from Rood10.
            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            blauw4.BorderStyle = BorderStyle.FixedSingle
            ' Hiding blauw6 to blauw10 leaves five visible, the subtrahend.
            blauw6.Visible = False
            blauw7.Visible = False
            blauw8.Visible = False
            blauw9.Visible = False
            blauw10.Visible = False

        ElseIf aftrektal1d1.Text = "13" And aftrekker1d1.Text = "8" Then
            ' For 13 − 8 the units are 3, so 8 − 3 = 5 boxes, Rood6 to Rood10, are marked, leaving
            ' 5.
            Rood6.BackColor = Color.DeepSkyBlue
            Rood7.BackColor = Color.DeepSkyBlue
            Rood8.BackColor = Color.DeepSkyBlue
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood6.BorderStyle = BorderStyle.Fixed3D
            Rood7.BorderStyle = BorderStyle.Fixed3D
            Rood8.BorderStyle = BorderStyle.Fixed3D
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D

            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            ' Three single borders match the three Geel units; blauw4 to blauw8 stand for the five
            ' Rood boxes.
            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            ' Hiding blauw9 and blauw10 leaves eight boxes for the subtrahend.
            blauw9.Visible = False
            blauw10.Visible = False

        ElseIf aftrektal1d1.Text = "12" And aftrekker1d1.Text = "9" Then
            ' For 12 − 9 the units are 2, so 9 − 2 = 7 boxes, Rood4 to Rood10, are marked, leaving
            ' 3.
            Rood4.BackColor = Color.DeepSkyBlue
            Rood5.BackColor = Color.DeepSkyBlue
            Rood6.BackColor = Color.DeepSkyBlue
            Rood7.BackColor = Color.DeepSkyBlue
            Rood8.BackColor = Color.DeepSkyBlue
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood4.BorderStyle = BorderStyle.Fixed3D
            Rood5.BorderStyle = BorderStyle.Fixed3D
            Rood6.BorderStyle = BorderStyle.Fixed3D
            Rood7.BorderStyle = BorderStyle.Fixed3D
            Rood8.BorderStyle = BorderStyle.Fixed3D
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D


            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.Visible = False
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            ' Two single borders match the two Geel units; blauw3 to blauw9 stand for the seven
            ' Rood boxes.
            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            ' Only blauw10 is hidden, giving nine boxes for the subtrahend.
            blauw10.Visible = False

        ElseIf aftrektal1d1.Text = "13" And aftrekker1d1.Text = "6" Then
            ' For 13 − 6 the units are 3, so 6 − 3 = 3 boxes, Rood8 to Rood10, are marked, leaving
            ' 7.
            Rood8.BackColor = Color.DeepSkyBlue
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood8.BorderStyle = BorderStyle.Fixed3D
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D

            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            ' Hiding blauw7 onward leaves six: three bordered for the units and three for the Rood
            ' boxes.
            blauw7.Visible = False
            blauw8.Visible = False
            blauw9.Visible = False
            blauw10.Visible = False

        ElseIf aftrektal1d1.Text = "13" And aftrekker1d1.Text = "9" Then
            ' For 13 − 9 the Geel and bordered blauw parts match the other two 13 branches, with 9
            ' − 3 = 6 boxes, Rood5 to Rood10, marked, leaving 4.
            Rood5.BackColor = Color.DeepSkyBlue
            Rood6.BackColor = Color.DeepSkyBlue
            Rood7.BackColor = Color.DeepSkyBlue
            Rood8.BackColor = Color.DeepSkyBlue
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood5.BorderStyle = BorderStyle.Fixed3D
            Rood6.BorderStyle = BorderStyle.Fixed3D
            Rood7.BorderStyle = BorderStyle.Fixed3D
            Rood8.BorderStyle = BorderStyle.Fixed3D
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D

            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            ' Only blauw10 is hidden, so nine show: three bordered, and blauw4 to blauw9 for the
            ' six Rood boxes.
            blauw10.Visible = False

        ElseIf aftrektal1d1.Text = "16" And aftrekker1d1.Text = "9" Then
            ' For 16 − 9 the units are 6, so 9 − 6 = 3 boxes, Rood8 to Rood10, are marked, leaving
            ' 7.
            Rood8.BackColor = Color.DeepSkyBlue
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood8.BorderStyle = BorderStyle.Fixed3D
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D

            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel5.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            ' Hiding from Geel7 onward keeps six Geel boxes, the units of 16.
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            ' Six single borders match the six Geel units, and blauw7 to blauw9 stand for the
            ' three Rood boxes.
            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            blauw4.BorderStyle = BorderStyle.FixedSingle
            blauw5.BorderStyle = BorderStyle.FixedSingle
            blauw6.BorderStyle = BorderStyle.FixedSingle
            blauw10.Visible = False

        ElseIf aftrektal1d1.Text = "12" And aftrekker1d1.Text = "4" Then
            ' For 12 − 4 the units are 2, so 4 − 2 = 2 boxes, Rood9 and Rood10, are marked,
            ' leaving 8.
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D

            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.Visible = False
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            ' Hiding blauw5 onward leaves four: two bordered for the units, with blauw3 and blauw4
            ' standing for the Rood boxes.
            blauw5.Visible = False
            blauw6.Visible = False
            blauw7.Visible = False
            blauw8.Visible = False
            blauw9.Visible = False
            blauw10.Visible = False


        ElseIf aftrektal1d1.Text = "18" And aftrekker1d1.Text = "9" Then
            ' For 18 − 9 the units are 8, so only 9 − 8 = 1 box, Rood10, is marked, leaving 9;
            ' apart from 14 − 5, this is the only branch that marks a single Rood box.
            Rood10.BackColor = Color.DeepSkyBlue
            Rood10.BorderStyle = BorderStyle.Fixed3D

            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel5.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel7.BackColor = Color.DeepSkyBlue
            Geel8.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            Geel7.BorderStyle = BorderStyle.Fixed3D
            Geel8.BorderStyle = BorderStyle.Fixed3D
            ' Only Geel9 and Geel10 are hidden, leaving eight boxes for the units of 18.
            Geel9.Visible = False
            Geel10.Visible = False

            ' Eight single borders match the eight Geel units, so blauw9 alone stands for the Rood
            ' box and blauw10 is hidden to make nine.
            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            blauw4.BorderStyle = BorderStyle.FixedSingle
            blauw5.BorderStyle = BorderStyle.FixedSingle
            blauw6.BorderStyle = BorderStyle.FixedSingle
            blauw7.BorderStyle = BorderStyle.FixedSingle
            blauw8.BorderStyle = BorderStyle.FixedSingle
            blauw10.Visible = False


        ElseIf aftrektal1d1.Text = "14" And aftrekker1d1.Text = "8" Then
            ' For 14 − 8 the units are 4, so 8 − 4 = 4 boxes, Rood7 to Rood10, are marked, leaving
            ' 6.
            Rood7.BackColor = Color.DeepSkyBlue
            Rood8.BackColor = Color.DeepSkyBlue
            Rood9.BackColor = Color.DeepSkyBlue
            Rood10.BackColor = Color.DeepSkyBlue
            Rood7.BorderStyle = BorderStyle.Fixed3D
            Rood8.BorderStyle = BorderStyle.Fixed3D
            Rood9.BorderStyle = BorderStyle.Fixed3D
            Rood10.BorderStyle = BorderStyle.Fixed3D

            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            blauw1.BorderStyle = BorderStyle.FixedSingle
            blauw2.BorderStyle = BorderStyle.FixedSingle
            blauw3.BorderStyle = BorderStyle.FixedSingle
            blauw4.BorderStyle = BorderStyle.FixedSingle
            ' Hiding blauw9 and blauw10 leaves eight: four bordered for the units, with blauw5 to
            ' blauw8 standing for the four Rood boxes.
            blauw9.Visible = False
            blauw10.Visible = False
        End If
    End Sub

End Class
