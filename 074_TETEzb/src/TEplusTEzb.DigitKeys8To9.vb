' Handles presses of the 8 and 9 digit buttons as steps in a fixed answer sequence, using the text
' of four counter labels (lbTel1, lbTel2, lbTel4, lbTel6) as the current position. Each handler
' walks one long ElseIf chain that tests those labels in that order, and the first label whose
' text equals a listed value decides the step, so an earlier counter shadows a later one. A
' matching step writes the pressed digit into one target label, moves that counter's text to its
' next position, and shows a goed marker for the group plus goedx. When nothing matches, every
' fout marker and foutx are shown and no counter changes. Both handlers read and write the same
' counters, so which digit is accepted depends on where the other handler left them.
Partial Public Class TEplusTEzb
    Inherits Form

#Region "getallen"
    ''' <summary>
    ''' Counter values are compared as exact strings with no number parsing, so text such as " 31"
    ''' or "031" matches no branch. Because ElseIf runs at most one branch, each click advances
    ''' exactly one counter by one step, or none.
    ''' </summary>
    Private Sub Klik8_Click(sender As Object, e As EventArgs) Handles Klik8.Click
        '<A>
        '<A>
        If lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            ' In the lbTel1 group the marker depends on the target label. een6 goes with goed1a,
            ' een1 and een4 with goed2a, and someen1 with goed3a, and each branch below keeps that
            ' pairing.
            een6.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

            '<B> 
        ElseIf lbTel1.Text = "33" Then
            ' The counter jumps from "33" to "41" instead of "34", skipping values no branch here
            ' tests. The same jump appears at "93" to "101", each time with the digit placed in
            ' someen1.
            lbTel1.Text = "41"
            someen1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True

            '<C> 
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            een6.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

            '<D> 
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "101"
            someen1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True

            '<E> 
        ElseIf lbTel1.Text = "102" Then
            lbTel1.Text = "103"
            een1.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

            '<F> 
        ElseIf lbTel1.Text = "108" Then
            lbTel1.Text = "109"
            een4.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

            '<G> 
        ElseIf lbTel1.Text = "131" Then
            lbTel1.Text = "132"
            een6.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

            '<H> 
        ElseIf lbTel1.Text = "133" Then
            ' "200" is not tested by any branch of either handler. After this step a press of 8 or
            ' 9 is judged only by lbTel2, lbTel4 and lbTel6, and otherwise ends in the error
            ' branch.
            lbTel1.Text = "200"
            someen1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True


            '<B> EN <C>
            '<A>  

            '<A> 
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            e3b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True

            '<B>  

        ElseIf lbTel2.Text = "33" Then
            ' Same skip as in the lbTel1 group: "33" goes to "41", and the digit lands in e3c with
            ' goed3b instead of goed1b.
            lbTel2.Text = "41"
            e3c.Text = "8"
            goed3b.Visible = True
            goedx.Visible = True

            '<C>  
        ElseIf lbTel2.Text = "125" Then
            ' Values "125" to "133" fill t3a, t1b, t3b and t3c in turn. The first two show goed1b
            ' and the last two show goed2b, and each step leaves the counter on a value that the
            ' next 8 branch does not test ("126", "128", "131").
            lbTel2.Text = "126"
            t3a.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True

            '<D>   
        ElseIf lbTel2.Text = "127" Then
            lbTel2.Text = "128"
            t1b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True

            '<E>   
        ElseIf lbTel2.Text = "130" Then
            lbTel2.Text = "131"
            t3b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

            '<F>  
        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "133"
            t3c.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True


            'D
            '<A>  

            '<A> 
        ElseIf lbTel4.Text = "61" Then
            ' In this first lbTel4 group the values come in odd pairs. "61" fills t7d and moves to
            ' "62", while "63" fills t7e and moves to "64". Every t...d or t...e target in this
            ' group shows goed1d.
            lbTel4.Text = "62"
            t7d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            '<B>  

        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            t7e.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            '<C>  
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            t9d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            '<D>   
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            t9e.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            '<E>   
        ElseIf lbTel4.Text = "151" Then
            lbTel4.Text = "152"
            t16d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            '<F>  
        ElseIf lbTel4.Text = "153" Then
            lbTel4.Text = "154"
            t16e.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            '<G> 
        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162"
            t17d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            '<H>  
        ElseIf lbTel4.Text = "163" Then
            lbTel4.Text = "164"
            t17e.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            '<I> 
        ElseIf lbTel4.Text = "191" Then
            lbTel4.Text = "192"
            t20d.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            '<J>  
        ElseIf lbTel4.Text = "193" Then
            lbTel4.Text = "194"
            t20e.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True


            '<B>  

            '<A> 
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "61"
            e6e.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True

            '<B>  

        ElseIf lbTel4.Text = "74" Then
            lbTel4.Text = "81"
            e8e.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True

            '<C>  
        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "91"
            e9e.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True

            '<D>   
        ElseIf lbTel4.Text = "154" Then
            lbTel4.Text = "161"
            e16e.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True

            '<E>   
        ElseIf lbTel4.Text = "164" Then
            lbTel4.Text = "171"
            e17e.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True

            '<F>  
        ElseIf lbTel4.Text = "174" Then
            lbTel4.Text = "181"
            e18e.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True

            '<G> 
        ElseIf lbTel4.Text = "184" Then
            lbTel4.Text = "191"
            e19e.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True

            '<H>  
        ElseIf lbTel4.Text = "194" Then
            ' "194" moves to "200", which no branch of either handler tests for lbTel4.
            lbTel4.Text = "200"
            e20e.Text = "8"
            goed3d.Visible = True
            goedx.Visible = True

            '<CDE> 
            '<A>
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "13-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
            '<B>
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "16-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
            '<C>
        ElseIf lbTel6.Text = "18" Then
            ' Both "18" and "18-" are handled here, and so are "19" and "19-". Starting at "18",
            ' four presses of 8 fill tien, then een, then tien, then een with 8 and leave lbTel6
            ' at "20".
            lbTel6.Text = "18-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
            '<D>
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "19-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
            '<E>
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "26-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
            '<F>
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "33-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

            '<B> 
            '<A> 
        ElseIf lbTel6.Text = "5-" Then
            lbTel6.Text = "6"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<B> 

        ElseIf lbTel6.Text = "7-" Then
            lbTel6.Text = "8"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<C> 
        ElseIf lbTel6.Text = "10-" Then
            lbTel6.Text = "11"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<D> 
        ElseIf lbTel6.Text = "14-" Then
            lbTel6.Text = "15"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<E> 
        ElseIf lbTel6.Text = "18-" Then
            lbTel6.Text = "19"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<F> 
        ElseIf lbTel6.Text = "19-" Then
            lbTel6.Text = "20"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<G> 
        ElseIf lbTel6.Text = "26-" Then
            lbTel6.Text = "27"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<H> 
        ElseIf lbTel6.Text = "32-" Then
            lbTel6.Text = "33"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<I> 
        ElseIf lbTel6.Text = "36-" Then
            lbTel6.Text = "37"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<J> 
        ElseIf lbTel6.Text = "39-" Then
            lbTel6.Text = "40"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
            '<K> 
        ElseIf lbTel6.Text = "40-" Then
            ' "40-" moves to "100", which no lbTel6 branch in either handler tests. After this
            ' step, 8 and 9 can no longer advance lbTel6.
            lbTel6.Text = "100"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same counter order and branch shape as Klik8_Click, with 9 as the written digit.
    ''' The value lists differ: for example, lbTel1 "31" is advanced only by 8, and "7" only by 9.
    ''' </summary>
    Private Sub Klik9_Click(sender As Object, e As EventArgs) Handles Klik9.Click
        '<A> 
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            tien4.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
            '<B> 
        ElseIf lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            tien6.Text = "9"
            goed2a.Visible = True

            goedx.Visible = True
            '<C> 
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            somtien1.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
            '<D> 
        ElseIf lbTel1.Text = "71" Then
            ' "71" and "73" mirror the 8 handler's "31" and "33": een6 with goed1a, then someen1
            ' with goed3a and a jump from "73" to "81".
            lbTel1.Text = "72"
            een6.Text = "9"
            goed1a.Visible = True

            goedx.Visible = True
            '<E> 
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "81"
            someen1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
            '<F> 
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88"
            tien4.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
            '<G> 
        ElseIf lbTel1.Text = "90" Then
            lbTel1.Text = "91"
            tien6.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
            '<H> 
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            somtien1.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
            '<I> 
        ElseIf lbTel1.Text = "107" Then
            lbTel1.Text = "108"
            tien4.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
            '<J> 
        ElseIf lbTel1.Text = "110" Then
            lbTel1.Text = "111"
            tien6.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
            '<K> 
        ElseIf lbTel1.Text = "112" Then
            lbTel1.Text = "113"
            somtien1.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
            '<L> 
        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            een6.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
            '<M> 
        ElseIf lbTel1.Text = "113" Then
            lbTel1.Text = "121"
            someen1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

            '<b>

            '<A> 
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            e3b.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
            '<B> 
        ElseIf lbTel2.Text = "53" Then
            ' Like "33" in the 8 handler, "53" jumps ahead to "61" instead of "54".
            lbTel2.Text = "61"
            e3c.Text = "9"
            goed3b.Visible = True
            goedx.Visible = True
            '<C> 
        ElseIf lbTel2.Text = "105" Then
            lbTel2.Text = "106"
            t3a.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
            '<D> 
        ElseIf lbTel2.Text = "107" Then
            lbTel2.Text = "108"
            t1b.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
            '<E> 
        ElseIf lbTel2.Text = "110" Then
            lbTel2.Text = "111"
            t3b.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
            '<F> 
        ElseIf lbTel2.Text = "112" Then
            lbTel2.Text = "113"
            t3c.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

            '<d>
            '<A> 
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            t2d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<B> 
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            t2e.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<C> 
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            t3d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<D> 
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            t3e.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<E> 
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            t5d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<F> 
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            t5e.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<G> 
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "92"
            t10d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<H> 
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94"
            t10e.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<I> 
        ElseIf lbTel4.Text = "121" Then
            lbTel4.Text = "122"
            t13d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<J> 
        ElseIf lbTel4.Text = "123" Then
            lbTel4.Text = "124"
            t13e.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<K> 
        ElseIf lbTel4.Text = "131" Then
            lbTel4.Text = "132"
            t14d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<L> 
        ElseIf lbTel4.Text = "133" Then
            lbTel4.Text = "134"
            t14e.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<M> 
        ElseIf lbTel4.Text = "181" Then
            lbTel4.Text = "182"
            t19d.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<N> 
        ElseIf lbTel4.Text = "183" Then
            lbTel4.Text = "184"
            t19e.Text = "9"
            goed1d.Visible = True
            goedx.Visible = True
            '<O> 
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "31"
            e3e.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True
            '<P> 
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "41"
            e4e.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True
            '<Q> 
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "51"
            e5e.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True
            '<R> 
        ElseIf lbTel4.Text = "64" Then
            ' "64" here is reached from "63" by a press of 8 in the other handler. Pressing 8 then
            ' 9 at "63" fills t7e with 8 and e7e with 9 and moves lbTel4 to "71".
            lbTel4.Text = "71"
            e7e.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True
            '<S> 
        ElseIf lbTel4.Text = "94" Then
            lbTel4.Text = "101"
            e10e.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True
            '<T> 
        ElseIf lbTel4.Text = "104" Then
            lbTel4.Text = "111"
            e11e.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True
            '<U> 
        ElseIf lbTel4.Text = "114" Then
            lbTel4.Text = "121"
            e12e.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True
            '<V> 
        ElseIf lbTel4.Text = "144" Then
            lbTel4.Text = "151"
            e15e.Text = "9"
            goed3d.Visible = True
            goedx.Visible = True

            '<cde>
            '<A> 
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "5-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<B> 
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<C> 
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "7-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<D> 
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "9-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<E> 
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "10-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<F> 
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<G> 
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "20-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<H> 
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "22-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<I> 
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "23-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<J> 
        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "30-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<K> 
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "31-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<L> 
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "32-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<M> 
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "34-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<N> 
        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "35-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<O> 
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "36-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<P>
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "38-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<Q>
        ElseIf lbTel6.Text = "39" Then
            lbTel6.Text = "39-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<R>
        ElseIf lbTel6.Text = "40" Then
            lbTel6.Text = "40-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            '<A> 
        ElseIf lbTel6.Text = "2-" Then
            lbTel6.Text = "3"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<B> 
        ElseIf lbTel6.Text = "3-" Then
            lbTel6.Text = "4"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<C> 
        ElseIf lbTel6.Text = "4-" Then
            lbTel6.Text = "5"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<D> 
        ElseIf lbTel6.Text = "13-" Then
            lbTel6.Text = "14"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<E>
        ElseIf lbTel6.Text = "16-" Then
            lbTel6.Text = "17"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<F>
        ElseIf lbTel6.Text = "17-" Then
            lbTel6.Text = "18"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<G>
        ElseIf lbTel6.Text = "23-" Then
            lbTel6.Text = "24"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<H>
        ElseIf lbTel6.Text = "25-" Then
            ' "25-" is not produced by any plain-value branch of either handler. At "25", pressing
            ' 8 or 9 reaches the error branch unless an earlier counter matches.
            lbTel6.Text = "26"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<I> 
        ElseIf lbTel6.Text = "27-" Then
            lbTel6.Text = "28"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<J> 
        ElseIf lbTel6.Text = "28-" Then
            lbTel6.Text = "29"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<K> 
        ElseIf lbTel6.Text = "29-" Then
            lbTel6.Text = "30"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
            '<L>
        ElseIf lbTel6.Text = "33-" Then
            lbTel6.Text = "34"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub


#End Region
End Class
