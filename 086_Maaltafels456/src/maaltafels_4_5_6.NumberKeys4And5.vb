' Click handlers for the 4 and 5 number keys of a times-table drill for the 4, 5 and 6 tables. All
' exercise state lives in the Text of the lbTel counter labels and the answer cells lb1 to lb20.
' Each press runs down one ElseIf chain and takes the first counter whose exact text fits the key.
' It writes into the cell that counter points at, moves the counter on and shows goed labels,
' while a press that fits nothing shows fout1 and foutx and returns. Two-digit answers need both
' keys in turn, so the two handlers share the "N-" half-way state of each counter.
Imports System.Data.SqlServerCe

Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counters are tested in a fixed order: lbTel1, lbTel4 and lbTel7 first, then lbTel2, lbTel5,
    ''' lbTel8, lbTel9 and lbTel10. Only the first matching branch runs. If two counters ever held
    ''' matching values at once, the earlier one in this order takes the press and the later one has
    ''' to wait for another press.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        'de klik tweede deel ... als er een verschillende letter staat
        If lbTel1.Text = "10" Then
            ' For lbTel1, lbTel4 and lbTel7 one press finishes the item. The counter value names
            ' the cell, so 10 means lb10. The whole equation is written there, the cell turns Aqua
            ' with red text, and the counter goes up by one so this branch cannot fire again on
            ' the next press.
            lbTel1.Text = "11"
            lb10.Text = "4 x 5 = 20"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb16.Text = "5 x 4 = 20"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            lb10.Text = "4 x 6 = 24"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            lb16.Text = "6 x 4 = 24"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "11"
            lb10.Text = "4 x 4 = 16"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            lb16.Text = "4 x 4 = 16"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
            ''2 zoekt waarde gebruikt: 4
        ElseIf lbTel2.Text = "4" Then
            ' This is the first half of a two-digit answer that starts with 4. The cell gets only
            ' the first digit and keeps its colour, and the counter gets a trailing dash instead
            ' of a new number. Trace: lbTel2 "4" and a press on 4 give lb4 "4" and lbTel2 "4-".
            ' Then a press on 5 gives lb4 "45" and lbTel2 "5" in the 5 key's handler.
            lbTel2.Text = "4-"
            lb4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "6-"
            lb6.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "9-"
            lb9.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "13-"
            lb13.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "19-"
            lb19.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
            ''5 zoekt waarde gebruikt: 4
        ElseIf lbTel5.Text = "1" Then
            ' This is the same first-digit step for lbTel5. For some lbTel5 values, such as 4, 9
            ' and 19, it is the 5 key that writes the first digit instead. Which key starts an
            ' item therefore depends on the counter value, not only on which counter is active.
            lbTel5.Text = "1-"
            lb1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "6-"
            lb6.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "10-"
            lb10.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "13-"
            lb13.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "15-"
            lb15.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "17-"
            lb17.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
            ''5 zoekt waarde gebruik: 24
            ' An "N-" value means the factor is already in. This press writes the product, moves
            ' the counter to the next whole number and colours the cell. Example: "4-" becomes "5"
            ' and lb4 shows "54". The check is on exact text, so "4" and "4-" never match each
            ' other.
        ElseIf lbTel5.Text = "4-" Then
            lbTel5.Text = "5"
            lb4.Text = "54"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7-" Then
            ' The finishing number is fixed per cell: "7-" and "12-" give "24", while "4-", "9-"
            ' and "19-" give "54". The whole two-digit text is assigned, so it replaces the single
            ' digit the earlier press left in the cell rather than appending to it.
            lbTel5.Text = "8"
            lb7.Text = "24"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9-" Then
            lbTel5.Text = "10"
            lb9.Text = "54"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12-" Then
            lbTel5.Text = "13"
            lb12.Text = "24"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19-" Then
            lbTel5.Text = "20"
            lb19.Text = "54"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3-" Then
            ' Neither handler here moves lbTel8 into "3-" or "20-". For this counter the 4 key
            ' only finishes an item, writing "24" into lb3 and advancing the counter from "3-" to
            ' "4".
            lbTel8.Text = "4"
            lb3.Text = "24"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20-" Then
            lbTel8.Text = "21"
            lb20.Text = "24"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
            '9 zoekt waarde gebruikt: 4
        ElseIf lbTel9.Text = "3" Then
            ' lbTel9 counts past 20, but the grid has only lb1 to lb20. Values up to 20 use lbN
            ' directly, as 3 uses lb3. Larger values point at the cell 20 lower.
            lbTel9.Text = "3-"
            lb3.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "9" Then
            lbTel9.Text = "9-"
            lb9.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "11" Then
            lbTel9.Text = "11-"
            lb11.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "13" Then
            lbTel9.Text = "13-"
            lb13.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "32" Then
            ' This traces the minus-20 offset: counter 32 minus 20 is 12, so the digit goes into
            ' lb12. In the same way, 38 lands in lb18 and 39 in lb19.
            lbTel9.Text = "32-"
            lb12.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "38" Then
            lbTel9.Text = "38-"
            lb18.Text = "4"
            goed1.Visible = True
        ElseIf lbTel9.Text = "39" Then
            lbTel9.Text = "39-"
            lb19.Text = "4"
            goed1.Visible = True


            '9 zoeko waarde waarde 24
        ElseIf lbTel9.Text = "12-" Then
            ' Finishing branches for lbTel9 use the same offset: "12-" writes lb12, while "22-"
            ' writes lb2, "33-" lb13 and "40-" lb20. Trace across both keys: "12-" becomes "13". A
            ' later 4 press turns 13 into "13-" with lb13 "4". A 5 press then turns "13-" into
            ' "14" with lb13 "45".
            lbTel9.Text = "13"
            lb12.Text = "24"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "16-" Then
            lbTel9.Text = "17"
            lb16.Text = "54"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "22-" Then
            lbTel9.Text = "23"
            lb2.Text = "24"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "33-" Then
            lbTel9.Text = "34"
            lb13.Text = "24"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "37-" Then
            lbTel9.Text = "38"
            lb17.Text = "24"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "40-" Then
            lbTel9.Text = "41"
            lb20.Text = "54"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
            '10 zoeken waarde gebruikt: 4
        ElseIf lbTel10.Text = "2" Then
            ' lbTel10 items are done in one press. The cell gets a product followed by a factor
            ' pair, so counter "2" writes "16  =  4 x 4" into lb2 and becomes "3". Values above 20
            ' use the minus-20 cell offset, so "23" writes lb3 and "30" writes lb10.
            lbTel10.Text = "3"
            lb2.Text = "16  =  4 x 4"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "8" Then
            lbTel10.Text = "9"
            lb8.Text = "20  =  4 x 5"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "15" Then
            lbTel10.Text = "16"
            lb15.Text = "32  =  8 x 4"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            ' This branch shows goed1 where its neighbours show goed2. Which of the two is shown
            ' is fixed per counter value in each branch.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "17" Then
            lbTel10.Text = "18"
            lb17.Text = "20  =  5 x 4"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "20" Then
            lbTel10.Text = "21"
            lb20.Text = "36  =  9 x 4"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
            '10 zoeken waarde gebruikt 24
        ElseIf lbTel10.Text = "23" Then
            lbTel10.Text = "24"
            lb3.Text = "16  =  4 x 4"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "26" Then
            lbTel10.Text = "27"
            lb6.Text = "28  =  7 x 4"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "30" Then
            lbTel10.Text = "31"
            ' Because only one branch runs per press, moving 30 to 31 here does not reach the "31"
            ' branch below. Filling lb11 needs a second press of 4.
            lb10.Text = "20  =  5 x 4"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "31" Then
            lbTel10.Text = "32"
            lb11.Text = "28  =  4 x 7"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "37" Then
            lbTel10.Text = "38"
            lb17.Text = "24  =  4 x 6"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' A press that fits no counter state counts as wrong. Only fout1 and foutx change, so
            ' every counter and cell keeps its value and the same step can be tried again with the
            ' other key.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' aan being visible acts as the sound switch. This runs only after a matched press; a press
        ' that matches nothing leaves the Sub in the Else branch.
        If aan.Visible = True Then
            ' The sound is chosen only by assigning this absolute path to audio.URL. The same path
            ' is assigned on every correct press of this key.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub
    'einde van 4 

    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        'de klik tweede deel ... als er een verschillende letter staat
        If lbTel1.Text = "8" Then
            ' The 5 key's chain keeps the same order as the 4 key's: one-press items, then
            ' dash-state and first-digit items, then lbTel10. It runs at most one branch per
            ' press.
            lbTel1.Text = "9"
            lb8.Text = "5 x 5 = 25"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            lb8.Text = "5 x 6 = 30"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            lb19.Text = "6 x 5 = 30"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "9"
            lb8.Text = "5 x 4 = 20"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "20"
            lb19.Text = "4 x 5 = 20"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
            '2 gebruikt: 5
        ElseIf lbTel2.Text = "1-" Then
            ' This finishes lbTel2 items whose first digit came from an earlier press. Here 5 is
            ' the second digit, giving 35, 15, 45 or 25 depending on the cell. Trace: "1-" becomes
            ' "2", lb1 shows "35", and the cell is coloured only now that the answer is complete.
            lbTel2.Text = "2"
            lb1.Text = "35"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2-" Then
            lbTel2.Text = "3"
            lb2.Text = "15"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4-" Then
            lbTel2.Text = "5"
            lb4.Text = "45"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5-" Then
            lbTel2.Text = "6"
            lb5.Text = "25"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9-" Then
            lbTel2.Text = "10"
            lb9.Text = "45"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10-" Then
            lbTel2.Text = "11"
            lb10.Text = "35"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14-" Then
            lbTel2.Text = "15"
            lb14.Text = "15"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15-" Then
            lbTel2.Text = "16"
            lb15.Text = "35"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16-" Then
            lbTel2.Text = "17"
            lb16.Text = "15"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17-" Then
            lbTel2.Text = "18"
            lb17.Text = "35"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18-" Then
            lbTel2.Text = "19"
            lb18.Text = "25"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19-" Then
            lbTel2.Text = "20"
            lb19.Text = "45"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
            '5 gebruikt: 5
        ElseIf lbTel5.Text = "4" Then
            ' Here 5 is the first digit. "4" becomes "4-" and lb4 shows "5". The 4 key's handler
            ' then turns "4-" into "5" and lb4 into "54", so the order of keys is the reverse of
            ' the lbTel2 case.
            lbTel5.Text = "4-"
            lb4.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "9-"
            lb9.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "19-"
            lb19.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
            '9 gebruik : 5
        ElseIf lbTel9.Text = "16" Then
            ' lbTel9 first digits follow the minus-20 offset as on the 4 key. "16" writes lb16,
            ' and "40" writes lb20 and becomes "40-", which the 4 key finishes as "54".
            lbTel9.Text = "16-"
            lb16.Text = "5"
            goed1.Visible = True
        ElseIf lbTel9.Text = "40" Then
            lbTel9.Text = "40-"
            lb20.Text = "5"
            goed1.Visible = True
            '9 gebruik : 25
        ElseIf lbTel9.Text = "1-" Then
            ' Counter 1 and counter 21 both point at lb1 through the offset, and each writes "15"
            ' there. The second pass through the count overwrites the cell that the first pass
            ' filled.
            lbTel9.Text = "2"
            lb1.Text = "15"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "7-" Then
            lbTel9.Text = "8"
            lb7.Text = "35"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13-" Then
            lbTel9.Text = "14"
            lb13.Text = "45"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14-" Then
            lbTel9.Text = "15"
            lb14.Text = "25"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "21-" Then
            lbTel9.Text = "22"
            lb1.Text = "15"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "34-" Then
            lbTel9.Text = "35"
            lb14.Text = "35"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "35-" Then
            lbTel9.Text = "36"
            lb15.Text = "25"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
            '10 zoeken waarde gebruikt: 5
        ElseIf lbTel10.Text = "4" Then
            ' These are one-press lbTel10 items for the 5 key. Trace: "4" becomes "5" and lb4
            ' shows "30  =  5 x 6". "39" becomes "40" and, through the offset, lb19 shows "40  =
            ' 5 x 8".
            lbTel10.Text = "5"
            lb4.Text = "30  =  5 x 6"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "13" Then
            lbTel10.Text = "14"
            lb13.Text = "45  =  9 x 5"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "14" Then
            lbTel10.Text = "15"
            lb14.Text = "25  =  5 x 5"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "21" Then
            lbTel10.Text = "22"
            lb1.Text = "15  =  5 x 3"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "27" Then
            lbTel10.Text = "28"
            lb7.Text = "20  =  4 x 5"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "35" Then
            lbTel10.Text = "36"
            lb15.Text = "25  =  5 x 5"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "39" Then
            lbTel10.Text = "40"
            lb19.Text = "40  =  5 x 8"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' This is the same wrong-press path as on the 4 key. Exit Sub leaves every counter
            ' unchanged, so the step can be retried.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' This uses the same sound switch and file as the 4 button, and it runs only when the
        ' press matched.
        If aan.Visible = True Then
            ' This sets the same path as the 4 key, so both keys give the same sound on a correct
            ' press.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub


End Class
