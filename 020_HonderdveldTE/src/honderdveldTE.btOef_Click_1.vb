' Moves a number-grid exercise on by one step for each click of btOef, keeping all its state in
' label texts. lbTel1, lbTel3 and lbTel4 each hold a step counter from "1" to "39", and the
' handler moves each one on by one. It first hides feedback controls and resets the prompt in
' raad0, depending on whether goed1 or goed2 is showing. It then runs three independent If chains
' in a fixed order. The lbTel1 chain marks one grid label, places vraagteken over it and shows one
' digit as a hint; the lbTel3 chain writes more/less-than tasks into lbInfo; the lbTel4 chain
' writes counting instructions. A grid label named lb1 followed by two digits shows those digits
' as its number, so lb176 shows "76" and lb107 shows "7".
Imports System.Data.SqlServerCe
Partial Public Class honderdveldTE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs all three counter chains on every click, and only counters holding "1" to "39" take
    ''' part. A counter with any other text, such as "0" or "40", matches no branch, so its chain
    ''' changes nothing. Both the lbTel3 and lbTel4 chains write lbInfo, so when both are active,
    ''' the lbTel4 text is what stays.
    ''' </summary>
    Private Sub btOef_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click
        ' Hiding btOef means this handler cannot run again until the button is shown again. The
        ' Som and Getal fields start blank, so each chain branch below only sets the one digit it
        ' wants to show.
        raad1.Visible = False
        raad2.Visible = False
        btOef.Visible = False
        Som1.Text = ""
        Som2.Text = ""
        Getal1.Text = ""
        Getal2.Text = ""
        Getal3.Text = ""

        'reset info
        If goed1.Visible = True And lbTel1.Text > 9 And lbTel1.Text < 21 Then
            ' The comparisons with 9 and 21 convert the lbTel1 text to a number. And evaluates
            ' both sides even when goed1 is hidden, so lbTel1 must hold numeric text whenever this
            ' block runs, or the conversion throws. This branch covers 10 to 20 after goed1. Each
            ' of those values leads to a step that puts the units digit in Som2, so the prompt
            ' asks for the tens digit and KlikY is hidden.
            goed1.Visible = False
            KlikY.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de tientallen."
        ElseIf goed1.Visible = True And lbTel1.Text > 21 Then
            ' After goed1 with lbTel1 above 21, KlikX is hidden instead of KlikY and the prompt
            ' turns to the units digit.
            goed1.Visible = False
            KlikX.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de eenheden."
        ElseIf goed1.Visible = True And lbTel1.Text = "21" Then '? waarom dit uitzonderen, genre blijft probleem bij 21?
            ' The value 21 fails the below-21 test of the first branch and the above-21 test of
            ' the second, so it needs this exact text match. Its next step highlights lb172 and
            ' puts its tens digit 7 in Som1, which fits the request for units here.
            goed1.Visible = False
            KlikX.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de eenheden."
        ElseIf goed2.Visible = True And lbTel1.Text > 0 And lbTel1.Text < 10 Then
            ' After goed2 with lbTel1 from 1 to 9, the next step shows a tens digit in Som1, so
            ' the units digit is asked for. For example, "1" leads to lb191 with Som1 "9".
            goed2.Visible = False
            KlikX.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de eenheden."
        ElseIf goed2.Visible = True And lbTel1.Text = "10" Then '? waarom dit uitzonderen
            ' "10" is outside both the 1–9 range and the above-21 range, so it is matched exactly.
            ' Its next step puts 5 in Som2 for lb125, hence the request for the tens digit.
            goed2.Visible = False
            KlikY.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de tientallen."
        ElseIf goed2.Visible = True And lbTel1.Text > 21 Then
            ' After goed2 with lbTel1 above 21, the tens digit is asked for and KlikY is hidden,
            ' as in the "10" branch.
            goed2.Visible = False
            KlikY.Visible = False
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de tientallen."
        ElseIf goed2.Visible = True And lbTel3.Text <> "0" Or goed2.Visible = True And lbTel4.Text <> "0" Then
            ' And binds tighter than Or, so this reads as goed2 visible with lbTel3 not "0", or
            ' goed2 visible with lbTel4 not "0". These are plain text comparisons, with no numeric
            ' conversion. The branch is reached only when no earlier one matched, for instance
            ' goed2 visible with lbTel1 between 11 and 21.
            goed2.Visible = False
            KlikY.Visible = False
            ' This is the only place in the handler that makes lbInfo visible; the lbTel3 and
            ' lbTel4 chains below write their tasks into it.
            lbInfo.Visible = True
            raad0.Text = tbNaam.Text & ", klik op het juiste cijfer van de tientallen."
        End If

        ' Each branch of the lbTel1 chain moves the counter to the next value and highlights one
        ' grid label in Aqua. It also moves vraagteken over that label and shows one digit of its
        ' number as a hint. Labels highlighted in earlier steps are emptied and set back to
        ' LemonChiffon in a later branch. The step from "39" sets "40", which has no branch, so
        ' further clicks leave this chain unchanged.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            ' vraagteken's x follows the units digit and its y the tens digit of the highlighted
            ' label's number, in steps of about 48 pixels. lb191 (units 1, tens 9) gives (7, 447),
            ' and lb185 in the step from "4" gives (199, 399).
            vraagteken.Location = New Point(7, 447)
            vraagteken.Visible = True
            lb191.BackColor = Color.Aqua
            ' Som1 gets the tens digit and Som2 the units digit of the highlighted number, and at
            ' most one is filled per step: lb191 gives Som1 "9". Steps from "1" to "9" fill Som1
            ' and steps from "10" to "20" fill Som2. Steps from "21" to "29" alternate, starting
            ' with Som1, and from "30" on both stay empty.
            Som1.Text = "9"
            Som2.Text = ""
        ElseIf lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            vraagteken.Location = New Point(7, 257)
            vraagteken.Visible = True
            lb151.BackColor = Color.Aqua
            Som1.Text = "5"
            Som2.Text = ""
        ElseIf lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            vraagteken.Location = New Point(199, 152)
            vraagteken.Visible = True
            lb135.BackColor = Color.Aqua
            Som1.Text = "3"
            Som2.Text = ""
            ' Empties lb121 and the two labels highlighted in the previous two steps and restores
            ' their LemonChiffon background, while the new lb135 stays Aqua.
            lb121.Text = ""
            lb191.Text = ""
            lb151.Text = ""
            lb121.BackColor = Color.LemonChiffon
            lb191.BackColor = Color.LemonChiffon
            lb151.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            vraagteken.Location = New Point(199, 399)
            vraagteken.Visible = True
            lb185.BackColor = Color.Aqua
            Som1.Text = "8"
            Som2.Text = ""
        ElseIf lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            vraagteken.Location = New Point(398, 199)
            vraagteken.Visible = True
            lb149.BackColor = Color.Aqua
            Som1.Text = "4"
            Som2.Text = ""
            lb135.Text = ""
            lb185.Text = ""
            lb135.BackColor = Color.LemonChiffon
            lb185.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            vraagteken.Location = New Point(398, 447)
            vraagteken.Visible = True
            lb199.BackColor = Color.Aqua
            Som1.Text = "9"
            Som2.Text = ""
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            vraagteken.Location = New Point(103, 304)
            vraagteken.Visible = True
            lb163.BackColor = Color.Aqua
            Som1.Text = "6"
            Som2.Text = ""
            lb149.Text = ""
            lb199.Text = ""
            lb149.BackColor = Color.LemonChiffon
            lb199.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            vraagteken.Location = New Point(350, 58)
            vraagteken.Visible = True
            lb118.BackColor = Color.Aqua
            Som1.Text = "1"
            Som2.Text = ""
            lb163.Text = ""
            lb163.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            vraagteken.Location = New Point(254, 351)
            vraagteken.Visible = True
            lb176.BackColor = Color.Aqua
            Som1.Text = "7"
            Som2.Text = ""
            lb118.Text = ""
            lb118.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            vraagteken.Location = New Point(199, 105)
            vraagteken.Visible = True
            lb125.BackColor = Color.Aqua
            ' From here the hint turns to the units digit: lb125 puts 5 in Som2 and Som1 stays
            ' empty.
            Som1.Text = ""
            Som2.Text = "5"
            lb176.Text = ""
            lb176.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            vraagteken.Location = New Point(398, 105)
            vraagteken.Visible = True
            lb129.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "9"
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            vraagteken.Location = New Point(103, 105)
            vraagteken.Visible = True
            lb123.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "3"
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            vraagteken.Location = New Point(55, 256)
            vraagteken.Visible = True
            lb152.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "2"
            lb125.Text = ""
            lb129.Text = ""
            lb123.Text = ""
            lb125.BackColor = Color.LemonChiffon
            lb129.BackColor = Color.LemonChiffon
            lb123.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            vraagteken.Location = New Point(254, 256)
            vraagteken.Visible = True
            lb156.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "6"
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            vraagteken.Location = New Point(254, 447)
            vraagteken.Visible = True
            lb196.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "6"
            lb152.Text = ""
            lb156.Text = ""
            lb152.BackColor = Color.LemonChiffon
            lb156.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            vraagteken.Location = New Point(151, 447)
            vraagteken.Visible = True
            lb194.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "4"
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            vraagteken.Location = New Point(7, 351)
            vraagteken.Visible = True
            lb171.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "1"
            lb196.Text = ""
            lb194.Text = ""
            lb196.BackColor = Color.LemonChiffon
            lb194.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            vraagteken.Location = New Point(151, 199)
            vraagteken.Visible = True
            lb144.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "4"
            lb171.Text = ""
            lb171.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            vraagteken.Location = New Point(302, 399)
            vraagteken.Visible = True
            lb187.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "7"
            lb144.Text = ""
            lb144.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            vraagteken.Location = New Point(302, 106)
            vraagteken.Visible = True
            lb127.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "7"
            lb187.Text = ""
            lb187.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            vraagteken.Location = New Point(55, 351)
            vraagteken.Visible = True
            lb172.BackColor = Color.Aqua
            Som1.Text = "7"
            Som2.Text = ""
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            vraagteken.Location = New Point(198, 199)
            vraagteken.Visible = True
            lb145.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "5"
            lb127.Text = ""
            lb172.Text = ""
            lb127.BackColor = Color.LemonChiffon
            lb172.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            vraagteken.Location = New Point(151, 256)
            vraagteken.Visible = True
            lb154.BackColor = Color.Aqua
            Som1.Text = "5"
            Som2.Text = ""
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            vraagteken.Location = New Point(398, 399)
            vraagteken.Visible = True
            lb189.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "9"
            lb145.Text = ""
            lb154.Text = ""
            lb145.BackColor = Color.LemonChiffon
            lb154.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            vraagteken.Location = New Point(350, 447)
            vraagteken.Visible = True
            lb198.BackColor = Color.Aqua
            Som1.Text = "9"
            Som2.Text = ""
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            vraagteken.Location = New Point(151, 304)
            vraagteken.Visible = True
            lb164.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "4"
            lb189.Text = ""
            lb198.Text = ""
            lb189.BackColor = Color.LemonChiffon
            lb198.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            vraagteken.Location = New Point(254, 199)
            vraagteken.Visible = True
            lb146.BackColor = Color.Aqua
            Som1.Text = "4"
            Som2.Text = ""
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            vraagteken.Location = New Point(398, 152)
            vraagteken.Visible = True
            lb139.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = "9"
            lb164.Text = ""
            lb146.Text = ""
            lb164.BackColor = Color.LemonChiffon
            lb146.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            vraagteken.Location = New Point(103, 447)
            vraagteken.Visible = True
            lb193.BackColor = Color.Aqua
            Som1.Text = "9"
            Som2.Text = ""
        ElseIf lbTel1.Text = "30" Then
            lbTel1.Text = "31"
            vraagteken.Location = New Point(254, 106)
            vraagteken.Visible = True
            lb126.BackColor = Color.Aqua
            ' From the step at "30" on, neither Som field gets a digit, so only the highlighted
            ' label and vraagteken mark the task.
            Som1.Text = ""
            Som2.Text = ""
            lb139.Text = ""
            lb193.Text = ""
            lb139.BackColor = Color.LemonChiffon
            lb193.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            vraagteken.Location = New Point(103, 351)
            vraagteken.Visible = True
            lb173.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
            lb126.Text = ""
            lb126.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            vraagteken.Location = New Point(302, 152)
            vraagteken.Visible = True
            lb137.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
            lb173.Text = ""
            lb173.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            vraagteken.Location = New Point(151, 399)
            vraagteken.Visible = True
            lb184.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
            lb137.Text = ""
            lb137.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            vraagteken.Location = New Point(302, 58)
            vraagteken.Visible = True
            lb117.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
            lb184.Text = ""
            lb184.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            vraagteken.Location = New Point(55, 447)
            vraagteken.Visible = True
            lb192.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
            lb117.Text = ""
            lb117.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            vraagteken.Location = New Point(350, 199)
            vraagteken.Visible = True
            lb148.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
            lb192.Text = ""
            lb192.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            vraagteken.Location = New Point(398, 304)
            vraagteken.Visible = True
            lb169.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
            lb148.Text = ""
            lb148.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "39"
            vraagteken.Location = New Point(103, 256)
            vraagteken.Visible = True
            lb153.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
            lb169.Text = ""
            lb169.BackColor = Color.LemonChiffon
        ElseIf lbTel1.Text = "39" Then
            lbTel1.Text = "40"
            vraagteken.Location = New Point(398, 447)
            vraagteken.Visible = True
            ' The last branch highlights lb199, as the step from "6" did, and nothing later
            ' empties it.
            lb199.BackColor = Color.Aqua
            Som1.Text = ""
            Som2.Text = ""
            lb153.Text = ""
            lb153.BackColor = Color.LemonChiffon
        End If

        ' The lbTel3 chain uses the same "1" to "40" counter pattern. Each step writes a task into
        ' lbInfo of the form 1 or 10 more (meer) or less (minder) than a centre number. Every
        ' fourth step, from "4" to "36", picks a new centre, writes it into its own label in Aqua,
        ' and empties the old centre plus the four labels one and ten away from it.
        If lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            ' Steps "1" to "3" ask about 35 without writing or highlighting any label in this
            ' chain.
            lbInfo.Text = "1 minder dan 35"

        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            lbInfo.Text = "10 meer dan 35"

        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            lbInfo.Text = "10 minder dan 35"

        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lbInfo.Text = "1 minder dan 76"
            ' The centre changes from 35 to 76. lb176 gets "76" in Aqua, and lb135 plus lb136,
            ' lb134, lb145 and lb125 (35+1, 35−1, 35+10, 35−10) are emptied. Only the old centre's
            ' background goes back to LemonChiffon, and the neighbours keep their colour.
            lb176.Text = "76"
            lb176.BackColor = Color.Aqua
            lb135.Text = ""
            lb136.Text = ""
            lb134.Text = ""
            lb145.Text = ""
            lb125.Text = ""
            lb135.BackColor = Color.LemonChiffon

        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            lbInfo.Text = "1 meer dan 76"

        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            lbInfo.Text = "10 minder dan 76"
            '10 minder dan tellen omdat het moeilijk is geworden? 10 meer dan eerste sprong

        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            lbInfo.Text = "10 meer dan 76"

        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            lbInfo.Text = "10 minder dan 34" '.. omdat 36-2 eerste sprong is
            ' The new centre 34 serves the next four tasks. The old centre 76 and its neighbours
            ' 77, 66, 86 and 75 are emptied just below, in the same pattern as before.
            lb134.Text = "34" 'deze vermelden
            lb134.BackColor = Color.Aqua
            lb177.Text = ""
            lb166.Text = ""
            lb186.Text = ""
            lb175.Text = ""
            lb176.Text = ""
            lb176.BackColor = Color.LemonChiffon

        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            lbInfo.Text = "1 minder dan 34"

        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lbInfo.Text = "10 meer dan 34"

        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lbInfo.Text = "1 meer dan 34"

        ElseIf lbTel3.Text = "12" Then 'sluitende bewerking omwille van 0 er nog niet af was
            lbTel3.Text = "13"
            lbInfo.Text = "10 meer dan 61"
            lb161.Text = "61"
            lb161.BackColor = Color.Aqua
            lb134.Text = ""
            lb133.Text = ""
            lb135.Text = ""
            lb144.Text = ""
            lb124.Text = ""
            lb134.BackColor = Color.LemonChiffon

        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            lbInfo.Text = "1 minder dan 61"

        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            lbInfo.Text = "10 minder dan 61" 'moeilijk 

        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            lbInfo.Text = "1 meer dan 61"

        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            lbInfo.Text = "1 minder dan 80"
            lb180.Text = "80" 'verder dan bewerking omwille van 0
            lb180.BackColor = Color.Aqua
            lb161.Text = ""
            lb162.Text = ""
            lb160.Text = ""
            lb171.Text = ""
            lb151.Text = ""
            lb161.BackColor = Color.LemonChiffon

        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lbInfo.Text = "10 minder dan 80"

        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            lbInfo.Text = "1 meer dan 80"

        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20" 'sluitende bewerking omwille van 0
            lbInfo.Text = "10 meer dan 80"

        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            lbInfo.Text = "1 minder dan 68"
            lb168.Text = "68"
            lb168.BackColor = Color.Aqua
            lb180.Text = ""
            lb181.Text = ""
            lb179.Text = ""
            lb170.Text = ""
            lb190.Text = ""
            lb180.BackColor = Color.LemonChiffon

        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            lbInfo.Text = "1 meer dan 68"

        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            lbInfo.Text = "10 meer dan 68"

        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            lbInfo.Text = "10 minder dan 68"

        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            lbInfo.Text = "10 minder dan 47" '...omwille van 0
            lb147.Text = "47"
            lb147.BackColor = Color.Aqua
            lb168.Text = ""
            lb167.Text = ""
            lb169.Text = ""
            lb158.Text = ""
            lb178.Text = ""
            lb168.BackColor = Color.LemonChiffon

        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            lbInfo.Text = "10 meer dan 47" '...omwille van 0

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            lbInfo.Text = "1 meer dan 47"

        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            lbInfo.Text = "1 minder dan 47"

        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            lbInfo.Text = "1 meer dan 22"
            lb122.Text = "22"
            lb122.BackColor = Color.Aqua
            lb147.Text = ""
            lb146.Text = ""
            lb148.Text = ""
            lb157.Text = ""
            lb137.Text = ""
            lb147.BackColor = Color.LemonChiffon

        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            lbInfo.Text = "10 meer dan 22"

        ElseIf lbTel3.Text = "30" Then
            lbTel3.Text = "31"
            lbInfo.Text = "10 minder dan 22" '....bewerking omwille van 0

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            lbInfo.Text = "1 minder dan 22"

        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            lbInfo.Text = "10 minder dan 53" '....bewerking omwille van 0
            lb153.Text = "53" '22(bewerking wegens 0 )
            lb153.BackColor = Color.Aqua
            lb122.Text = ""
            lb121.Text = ""
            lb123.Text = ""
            lb112.Text = ""
            lb132.Text = ""
            lb122.BackColor = Color.LemonChiffon

        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            lbInfo.Text = "1 minder dan 53"

        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            lbInfo.Text = "10 meer dan 53"

        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            lbInfo.Text = "1 meer dan 53"

        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            lbInfo.Text = "10 meer dan 30" '...omwille van 0
            ' The last centre is 30. No later branch empties lb130 or its neighbours, so it stays
            ' highlighted once the counter reaches "40".
            lb130.Text = "30"
            lb130.BackColor = Color.Aqua
            lb153.Text = ""
            lb152.Text = ""
            lb154.Text = ""
            lb143.Text = ""
            lb163.Text = ""
            lb153.BackColor = Color.LemonChiffon

        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            lbInfo.Text = "1 minder dan 30" '..omwille van 0

        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "39"
            lbInfo.Text = "1 meer dan 30" '..omwille van 0

        ElseIf lbTel3.Text = "39" Then
            lbTel3.Text = "40"
            lbInfo.Text = "10 minder dan 30" '..omwille van 0
        End If

        ' The lbTel4 chain uses the same "1" to "40" counter pattern, but writes counting
        ' instructions: by 1 (per 1) or by 10 (per 10). It runs after the lbTel3 chain, so its
        ' lbInfo text replaces anything that chain wrote on the same click.
        If lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            ' At the step from "9", the instruction switches from counting by 1 to counting by 10,
            ' starting from 21.
            lbInfo.Text = "Tel per 10 verder van 21 af."

        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            ' The step from "16" shows 7 in lb107 in Aqua. It empties lb121 to lb131 and lb141 to
            ' lb191 in steps of ten, covering 21 to 31 and 41 to 91. Only lb121 gets its
            ' background reset.
            lb107.Text = "7"
            lb107.BackColor = Color.Aqua
            lbInfo.Text = "Tel per 10 verder."
            lb121.Text = ""
            lb122.Text = ""
            lb123.Text = ""
            lb124.Text = ""
            lb125.Text = ""
            lb126.Text = ""
            lb127.Text = ""
            lb128.Text = ""
            lb129.Text = ""
            lb130.Text = ""
            lb131.Text = ""
            lb141.Text = ""
            lb151.Text = ""
            lb161.Text = ""
            lb171.Text = ""
            lb181.Text = ""
            lb191.Text = ""
            lb121.BackColor = Color.LemonChiffon

        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            ' The step from "25" highlights 36 in lb136 and switches back to counting by 1. It
            ' empties lb107 to lb197 in steps of ten, so numbers 7 to 97, and resets only lb107's
            ' background.
            lb136.Text = "36"
            lb136.BackColor = Color.Aqua
            lbInfo.Text = "Tel per 1 verder."
            lb107.Text = ""
            lb117.Text = ""
            lb127.Text = ""
            lb137.Text = ""
            lb147.Text = ""
            lb157.Text = ""
            lb167.Text = ""
            lb177.Text = ""
            lb187.Text = ""
            lb197.Text = ""
            lb107.BackColor = Color.LemonChiffon

        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "29"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            lbInfo.Text = "Tel per 1 verder."

        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            ' From the step at "34", counting goes by 10 again, now starting from 36.
            lbInfo.Text = "Tel per 10 verder van 36 af."

        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "39"
            lbInfo.Text = "Tel per 10 verder."

        ElseIf lbTel4.Text = "39" Then
            lbTel4.Text = "40"
            ' After "40", no branch matches, so later clicks leave lbTel4 as it is and this chain
            ' writes nothing more to lbInfo.
            lbInfo.Text = "Tel per 10 verder."
        End If

    End Sub
End Class
