' Checks answers for the digit buttons 2, 3 and 4 of a step-by-step exercise form. Four labels,
' lbTel1 to lbTel4, each hold a step code as text. Each handler compares these codes, in a fixed
' order, with the codes at which its digit is the right answer. On a match it writes the digit
' into one answer label, moves that counter to its next code, and makes a correct picture and
' goedx visible. With no match it shows fout1, f1 and foutx. The handlers for the other digits and
' the menu items read and set the same counters, so the steps of one exercise are often answered
' by different buttons, as the traces below show.
Partial Public Class helft
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the digit 2 button. It looks for a counter whose step expects a 2, moves that
    ''' counter on, writes "2" into that step's box and shows the matching correct picture.
    ''' </summary>
    Private Sub Klik2_Click(sender As System.Object, e As System.EventArgs) Handles Klik2.Click
        ' Counters are tested in this order: lbTel1, then lbTel3, lbTel2, lbTel4. If more than one
        ' holds a code listed here, only the first one advances, so an exercise that uses one
        ' counter must leave the others on codes this button does not list.
        If lbTel1.Text = "3" Then
            ' One click advances exactly one step. "4" is itself a code in this chain, but ElseIf
            ' stops at the first match, so it is only tested again on the next click.
            lbTel1.Text = "4"
            ' Step 3 of an lbTel1 exercise fills prod1t and step 4 fills prod3t. At "3" and "4"
            ' both right digits are 2, so two clicks on this button finish both steps.
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "4" Then
            ' The counter stays in the same ten, "4" becoming "5", and shows goed2. From "104"
            ' upward the fourth step instead rolls to the next ten and shows goed3.
            lbTel1.Text = "5"
            prod3t.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then
            ' Trace for the codes from "11": Klik8 writes 8 into fac1 and sets "12", a 2 here
            ' fills fac2 and sets "13", and Klik4 then takes "13" and "14", ending at "15".
            lbTel1.Text = "13"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "22" Then
            ' In this handler the fac2 branches for "12" through "192" share one body; only the
            ' tested code changes, and each target is that code plus one.
            lbTel1.Text = "23"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "82" Then
            ' Trace for the codes from "81": Klik10 fills fac1 with 10, this branch fills fac2
            ' with 2, and Klik5 takes "83" and "84", so the digits needed are 10, 2, 5, 5 in that
            ' order.
            lbTel1.Text = "83"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "102" Then
            lbTel1.Text = "103"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "172" Then
            lbTel1.Text = "173"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "192" Then
            lbTel1.Text = "193"
            fac2.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "23" Then
            ' Trace for the codes from "21": Klik4 fills fac1 with 4, and then a 2 at "22", this
            ' branch at "23" and the next at "24" lead to "25", so three clicks on 2 in a row
            ' follow the 4.
            lbTel1.Text = "24"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            prod3t.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            prod3t.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "63" Then
            ' Trace for the codes from "61": Klik8 answers "61" and Klik4 answers "62", then a 2
            ' here at "63" and a 2 at "64" leave "65".
            lbTel1.Text = "64"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            prod3t.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "113" Then
            lbTel1.Text = "114"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "114" Then
            ' "114" is the last step of exercise 11, so the counter skips to "121", which is step
            ' 1 of exercise 12, instead of moving to "115". goed3 marks the finished exercise,
            ' while the earlier steps show goed1 or goed2.
            lbTel1.Text = "121"
            prod3t.Text = "2"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "143" Then
            lbTel1.Text = "144"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "144" Then
            ' Trace for the codes from "141": "141" takes 6 into fac1 in Klik6, "142" takes 3 into
            ' fac2 in Klik3, and "143" and "144" take 2 here. The next click is tested against
            ' "151", where Klik10 expects 10.
            lbTel1.Text = "151"
            prod3t.Text = "2"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "153" Then
            ' "151" to "154" need 10, 5, 2 and 2 from Klik10, Klik5 and this button, and "154"
            ' rolls to "161".
            lbTel1.Text = "154"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "154" Then
            lbTel1.Text = "161"
            prod3t.Text = "2"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "163" Then
            lbTel1.Text = "164"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "164" Then
            lbTel1.Text = "171"
            prod3t.Text = "2"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "173" Then
            lbTel1.Text = "174"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "174" Then
            lbTel1.Text = "181"
            prod3t.Text = "2"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then
            ' An lbTel3 exercise fills the division labels deel1t and deel2e as well as the
            ' product labels. Its last step is at an x8 or x9 code depending on the exercise: "28"
            ' rolls to "31", while "59" rolls to "61".
            lbTel3.Text = "4"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            deel2e.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            prod3t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            prod1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            deel2e.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            ' Trace for the codes from "31": Klik4 fills deel1t at "31" and a 2 fills prod1t at
            ' "33". Klik4 fills deel2e at "35", and this button then answers "36", "37" and "38",
            ' filling prod2e, prod3t and prod3e before the roll to "41".
            prod2e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "38" Then
            ' "38" is step 8 of exercise 3. It fills prod3e and rolls to "41", and goed3 shows
            ' that the exercise is finished.
            lbTel3.Text = "41"
            prod3e.Text = "2"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            ' The "38" test sits above "37", but one text can equal only one code. Branch order
            ' within one counter therefore never changes the result; it matters only between
            ' counters.
            prod3t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "81" Then
            ' Trace for the codes from "81": a 2 here fills deel1t, Klik4 answers "86" with
            ' deel2e, and Klik7 answers "87" and "89" with prod2e and prod3e, the last rolling to
            ' "91".
            lbTel3.Text = "82"
            deel1t.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "57"
            deel2e.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "68" Then
            ' Trace for the codes from "61": Klik4 answers "61", a 2 answers "63", Klik8 answers
            ' "66" and Klik9 answers "67". This 2 answers "68", and Klik9 answers "69", which
            ' rolls to "71".
            lbTel3.Text = "69"
            prod3t.Text = "2"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            ' lbTel2 and lbTel4 write into t0 and e0 and show g1, g2 or g3 instead of the goed
            ' pictures used for lbTel1 and lbTel3; goedx is shown for every counter.
            lbTel2.Text = "2"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "111" Then
            ' From "111" upward, a right answer in lbTel2 fills e0 and adds 10, which jumps
            ' straight to step 1 of the next exercise: "111" becomes "121", and "171" becomes
            ' "181".
            lbTel2.Text = "121"
            e0.Text = "2"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "141" Then
            lbTel2.Text = "151"
            e0.Text = "2"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "151" Then
            ' Trace from "141": four clicks on 2 set "151", "161", "171" and "181". Klik9 then
            ' expects 9, and at "191" Klik3 expects 3, which ends at "201" with g3.
            lbTel2.Text = "161"
            e0.Text = "2"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "161" Then
            lbTel2.Text = "171"
            e0.Text = "2"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "171" Then
            lbTel2.Text = "181"
            e0.Text = "2"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            ' An lbTel4 exercise has two steps. The x1 code fills t0, and the x2 code fills e0 and
            ' adds 9 to reach the next x1 code, for example "32" to "41".
            lbTel4.Text = "2"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "111" Then
            lbTel4.Text = "112"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "151" Then
            lbTel4.Text = "152"
            t0.Text = "2"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "32" Then
            ' Trace: at "31" a 2 fills t0 and sets "32". A second 2 here fills e0 and jumps to
            ' "41", where Klik3 expects 3.
            lbTel4.Text = "41"
            e0.Text = "2"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "72" Then
            ' Trace: Klik4 fills t0 at "71", and this 2 fills e0 and rolls the counter to "81".
            lbTel4.Text = "81"
            e0.Text = "2"
            g2.Visible = True
            goedx.Visible = True

        Else
            ' A wrong digit changes no counter, so the same step stays open and the next click is
            ' tested against the same code.
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True

        End If


    End Sub

    ''' <summary>
    ''' Same scheme as Klik2_Click, for the digit 3. Which counter is checked first, and the rule
    ''' that one click advances one step, are the same as there.
    ''' </summary>
    Private Sub Klik3_Click(sender As System.Object, e As System.EventArgs) Handles Klik3.Click
        If lbTel1.Text = "2" Then
            ' Step 2 of an lbTel1 exercise fills fac2, and this button is the right one for it at
            ' "2", "52", "122" and "142".
            lbTel1.Text = "3"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "122" Then
            ' Trace for the codes from "121": Klik9 fills fac1 with 9, and this button then
            ' answers all of "122", "123" and "124". The sequence 9, 3, 3, 3 therefore takes the
            ' counter to "131".
            lbTel1.Text = "123"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "142" Then
            lbTel1.Text = "143"
            fac2.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "43" Then
            ' "43" and "44" both take 3 here, after Klik6 at "41" and Klik2 at "42", and the
            ' counter then stands at "45".
            lbTel1.Text = "44"
            prod1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            prod3t.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "53" Then
            ' Trace: "51" takes 9 in Klik9, and "52", "53" and "54" all take 3 here, ending at
            ' "55".
            lbTel1.Text = "54"
            prod1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            prod3t.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "123" Then
            lbTel1.Text = "124"
            prod1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "124" Then
            ' "124" is the last step, so the counter rolls from exercise 12 to exercise 13.
            lbTel1.Text = "131"
            prod3t.Text = "3"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "193" Then
            lbTel1.Text = "194"
            prod1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "194" Then
            ' Trace for the codes from "191": Klik6 answers "191", Klik2 answers "192" and "193",
            ' and this 3 answers "194". One exercise thus mixes three buttons before the roll to
            ' "201".
            lbTel1.Text = "201"
            prod3t.Text = "3"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" Then
            ' Step 3 of an lbTel3 exercise fills prod1t, the same label that lbTel1 fills at its
            ' third step.
            lbTel3.Text = "24"
            prod1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            prod1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            prod1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            prod1t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "16" Then
            ' Trace for the codes from "15": Klik6 fills deel2e at "15", this 3 fills prod2e at
            ' "16", Klik4 fills prod3t at "17", and a 3 at "18" fills prod3e.
            lbTel3.Text = "17"
            prod2e.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "18" Then
            ' "18" is the eighth and last step of lbTel3 exercise 1, so it rolls to "21" instead
            ' of "19".
            lbTel3.Text = "21"
            prod3e.Text = "3"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            prod3t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            prod3t.Text = "3"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "58" Then
            lbTel3.Text = "59"
            prod3t.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "98" Then
            lbTel3.Text = "99"
            prod3t.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "121" Then
            lbTel2.Text = "131"
            e0.Text = "3"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "191" Then
            ' The roll from "191" to "201" is the only lbTel2 branch in this handler that shows g3
            ' rather than g1 or g2.
            lbTel2.Text = "201"
            e0.Text = "3"
            g3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "101-" Then
            lbTel4.Text = "102"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "141" Then
            lbTel4.Text = "142"
            t0.Text = "3"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" Then
            ' Trace for the codes from "11": Klik4 fills t0 at "11", and this 3 fills e0 at "12"
            ' and sets "21". A 3 fills t0 at "21", and Klik4 fills e0 at "22", reaching "31".
            lbTel4.Text = "21"
            e0.Text = "3"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "71"
            e0.Text = "3"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "91"
            e0.Text = "3"
            g2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True

        End If


    End Sub

    ''' <summary>
    ''' Same scheme as Klik2_Click, for the digit 4. A code must be listed under exactly the digit
    ''' that is the right answer for that step; if it is listed under a second button, that digit is
    ''' accepted as well.
    ''' </summary>
    Private Sub Klik4_Click(sender As System.Object, e As System.EventArgs) Handles Klik4.Click
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            fac1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "171" Then
            ' Trace for the codes from "171": a 4 here fills fac1. Klik2 then answers "172", "173"
            ' and "174", and "174" rolls to "181".
            lbTel1.Text = "172"
            fac1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "162" Then
            ' Trace: Klik8 answers "161", this 4 answers "162", and Klik2 answers "163" and "164",
            ' which rolls to "171".
            lbTel1.Text = "163"
            fac2.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            prod3t.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "103" Then
            lbTel1.Text = "104"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "104" Then
            ' Trace for the codes from "101": Klik8 writes 8 into fac1 and Klik2 writes 2 into
            ' fac2. This button then answers "103" and "104" with prod1t and prod3t before the
            ' roll to "111".
            lbTel1.Text = "111"
            prod3t.Text = "4"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" Then
            ' Step 1 of an lbTel3 exercise fills deel1t; a 4 is right for it at "1", "31" and
            ' "61".
            lbTel3.Text = "2"
            deel1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            deel1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            prod1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            deel2e.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            prod2e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "28" Then
            ' Trace for the codes from "21": Klik6 answers "21", Klik3 answers "23" and Klik8
            ' answers "25". This 4 answers "26", Klik3 answers "27", and this 4 answers "28",
            ' which rolls to "31".
            lbTel3.Text = "31"
            prod3e.Text = "4"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            prod3t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            deel1t.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "78" Then
            lbTel3.Text = "79"
            prod3t.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "76" Then
            lbTel3.Text = "77"
            deel2e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            deel2e.Text = "4"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "101-" Then
            lbTel2.Text = "111"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "92"
            t0.Text = "4"
            g1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "121" Then
            ' For "121", "171" and "191" the t0 step shows g2, while "11", "71" and "91" above
            ' show g1.
            lbTel4.Text = "122"
            t0.Text = "4"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "171" Then
            lbTel4.Text = "172"
            t0.Text = "4"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "191" Then
            lbTel4.Text = "192"
            t0.Text = "4"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "22" Then
            ' Trace: Klik3 fills t0 at "21", and this 4 fills e0 at "22". The counter moves to
            ' "31", where Klik2 expects 2.
            lbTel4.Text = "31"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "61"
            e0.Text = "4"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "92" Then
            ' "92" is step 2 of exercise 9. It rolls to "101", which is step 1 of exercise 10, and
            ' it shows g3 instead of g2.
            lbTel4.Text = "101"
            e0.Text = "4"
            g3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            f1.Visible = True
            foutx.Visible = True

        End If


    End Sub

End Class
