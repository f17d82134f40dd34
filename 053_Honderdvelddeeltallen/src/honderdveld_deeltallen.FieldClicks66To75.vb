' Handles clicks on cells 66 to 75 of a number grid in a division exercise, where each stage asks
' for the numbers a divisor divides exactly or leaves remainder 3. The stage comes from two label
' texts: lbTel2 ("2" to "4": multiples of 7, 8, 9) and lbTel4 ("1" to "4": remainder 3 after 7, 8,
' 9, 10). Totaal, which these handlers read but never change, is compared with a goal of 10 times
' the stage number. A correct new number turns blue, shows its pic marker and writes its division
' into lbRaad2 or lbRaad4, while repeated, blank and wrong clicks each get their own feedback.
' Once a goal is met, multiples of the divisor act as removers that must be clicked in rising
' order, and cell 70 moves the stage on and refills the grid.
Imports System.Data.SqlServerCe
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cell 66 is valid in two stages: 66 = 7·9 + 3 in lbTel4 stage "1" and 66 = 9·7 + 3 in stage
    ''' "3". In stage "1" it is the tenth and last number of 3, 10, …, 66, so it gets an early-click
    ''' check first. In stage "3" it is mid-series and is accepted whenever the goal of 30 is not
    ''' met.
    ''' </summary>
    Private Sub lb66_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb66.Click
        ' A cell whose text was blanked earlier only brings up lbRaad2 and the pic0 picture, and
        ' nothing else changes.
        If lb66.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel4.Text = "1" And pic66.Visible = True Or lbTel4.Text = "3" And pic66.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False 'de woordtjes
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False 'de foutenvakjes
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False 'de raadvakjes en boodschapvakjes
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal < "9" And lbTel4.Text = "1" Then
            lbInfo1.Visible = True 'je klikte niet op alle getallen die aan het deeltal voldoen
            lbInfo2.Visible = True 'je moet alle getallen aanklikken in de reeks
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
            lbInfo1.Text = tbNaam.Text + ", je hebt niet op alle getallen geklikt die 3 als rest hebben als je ze door 7 deelt. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 10 punten hebt."
        ElseIf lbTel4.Text = "1" And Not Totaal = "10" And pic66.Visible = False Then
            lb66.ForeColor = Color.Blue
            pic66.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False
            goed3.Visible = True
            pic0.Visible = False
            lbRaad4.Text = "66 : 7    =    9 en rest 3"
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And Not Totaal = "30" And pic66.Visible = False Then
            lb66.ForeColor = Color.Blue
            pic66.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "66 : 9    =    7 en rest 3"
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' 67 = 8·8 + 3, so cell 67 is valid only in lbTel4 stage "2" (remainder 3 after dividing by
    ''' 8). It is mid-series there, so no early-click check applies.
    ''' </summary>
    Private Sub lb67_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb67.Click
        If lb67.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel4.Text = "2" And pic67.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False 'de woordtjes
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False 'de foutenvakjes
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False 'de raadvakjes en boodschapvakjes
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf lbTel4.Text = "2" And Not Totaal = "20" And pic67.Visible = False Then
            lb67.ForeColor = Color.Blue
            pic67.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "67 : 8    =    8 en rest 3"
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' 68 leaves remainder 5, 4, 5 and 8 when divided by 7, 8, 9 and 10 and is not a multiple of 7,
    ''' 8 or 9, so no stage accepts it and any click on the filled cell is an error.
    ''' </summary>
    Private Sub lb68_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb68.Click
        If lb68.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' 69 leaves remainders 6, 5, 6 and 9 for 7, 8, 9 and 10, so, like 68, it is always an error
    ''' unless blank.
    ''' </summary>
    Private Sub lb69_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb69.Click
        If lb69.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Cell 70 has three roles. In lbTel2 stage "2" it is 7·10, the last multiple of 7. When a goal
    ''' is met it is the last remover, after 63 for divisor 7 or after 60 for divisor 10, and
    ''' clicking it then either advances the stage or blanks it. Branch order picks the role, so
    ''' reordering branches changes the game flow.
    ''' </summary>
    Private Sub lb70_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb70.Click
        If lb70.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel2.Text = "2" And pic70.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False 'de woordtjes
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False 'de foutenvakjes
            lbRaad0.Visible = False
            lbRaad1.Visible = False 'de raadvakjes en boodschapvakjes
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal = "20" And Not (lb63.Text = "") And lbTel2.Text = "2" _
        Or Totaal = "10" And Not (lb63.Text = "") And lbTel4.Text = "1" Or Totaal = "40" And Not (lb60.Text = "") And lbTel4.Text = "4" Then
            ' Skip guard for removers: at a goal, 70 is refused while the previous multiple still
            ' shows its number. That is 63 for divisor 7 (lbTel2 "2" at 20, lbTel4 "1" at 10) and
            ' 60 for divisor 10 (lbTel4 "4" at 40).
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
        ElseIf Totaal < "19" And lbTel2.Text = "2" Then
            lbInfo1.Visible = True 'je klikte niet op alle getallen die aan het deeltal voldoen
            lbInfo2.Visible = True 'je moet alle getallen aanklikken in de reeks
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
            lbInfo1.Text = tbNaam.Text + ", je hebt niet op alle getallen geklikt die je precies door 7 kan delen. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 20 punten hebt."
        ElseIf Totaal = "20" And lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            lb70.ForeColor = Color.Red
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbKlik.Text = tbNaam.Text + ", klik op de getallen die je precies door 8 kan delen.  Je moet op 10 getallen klikken."
            ' Refilling lb1 to lb80 brings back each number a remover blanked, so the next stage
            ' starts with a full grid.
            lb1.Text = "1" 'alles in tabel zetten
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
            lb31.Text = "31"
            lb32.Text = "32"
            lb33.Text = "33"
            lb34.Text = "34"
            lb35.Text = "35"
            lb36.Text = "36"
            lb37.Text = "37"
            lb38.Text = "38"
            lb39.Text = "39"
            lb40.Text = "40"
            lb41.Text = "41"
            lb42.Text = "42"
            lb43.Text = "43"
            lb44.Text = "44"
            lb45.Text = "45"
            lb46.Text = "46"
            lb47.Text = "47"
            lb48.Text = "48"
            lb49.Text = "49"
            lb50.Text = "50"
            lb51.Text = "51"
            lb52.Text = "52"
            lb53.Text = "53"
            lb54.Text = "54"
            lb55.Text = "55"
            lb56.Text = "56"
            lb57.Text = "57"
            lb58.Text = "58"
            lb59.Text = "59"
            lb60.Text = "60"
            lb61.Text = "61"
            lb62.Text = "62"
            lb63.Text = "63"
            lb64.Text = "64"
            lb65.Text = "65"
            lb66.Text = "66"
            lb67.Text = "67"
            lb68.Text = "68"
            lb69.Text = "69"
            lb70.Text = "70"
            lb71.Text = "71"
            lb72.Text = "72"
            lb73.Text = "73"
            lb74.Text = "74"
            lb75.Text = "75"
            lb76.Text = "76"
            lb77.Text = "77"
            lb78.Text = "78"
            lb79.Text = "79"
            lb80.Text = "80"
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
        ElseIf lbTel2.Text = "2" And pic70.Visible = False Then
            lb70.ForeColor = Color.Blue
            pic70.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False
            goed3.Visible = True
            pic0.Visible = False
            lbRaad4.Text = "70 : 7    =    10"
            goedx.Visible = True
        ElseIf Totaal = "10" And lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            lbKlik.Text = tbNaam.Text + ", klik op de getallen die 3 als rest hebben als je ze door 8 deelt.  Je moet op 10 getallen klikken."
            lb1.Text = "1" 'alles in tabel zetten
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
            lb31.Text = "31"
            lb32.Text = "32"
            lb33.Text = "33"
            lb34.Text = "34"
            lb35.Text = "35"
            lb36.Text = "36"
            lb37.Text = "37"
            lb38.Text = "38"
            lb39.Text = "39"
            lb40.Text = "40"
            lb41.Text = "41"
            lb42.Text = "42"
            lb43.Text = "43"
            lb44.Text = "44"
            lb45.Text = "45"
            lb46.Text = "46"
            lb47.Text = "47"
            lb48.Text = "48"
            lb49.Text = "49"
            lb50.Text = "50"
            lb51.Text = "51"
            lb52.Text = "52"
            lb53.Text = "53"
            lb54.Text = "54"
            lb55.Text = "55"
            lb56.Text = "56"
            lb57.Text = "57"
            lb58.Text = "58"
            lb59.Text = "59"
            lb60.Text = "60"
            lb61.Text = "61"
            lb62.Text = "62"
            lb63.Text = "63"
            lb64.Text = "64"
            lb65.Text = "65"
            lb66.Text = "66"
            lb67.Text = "67"
            lb68.Text = "68"
            lb69.Text = "69"
            lb70.Text = "70"
            lb71.Text = "71"
            lb72.Text = "72"
            lb73.Text = "73"
            lb74.Text = "74"
            lb75.Text = "75"
            lb76.Text = "76"
            lb77.Text = "77"
            lb78.Text = "78"
            lb79.Text = "79"
            lb80.Text = "80"
            ' 3, 10, 17, …, 66 are the ten numbers 7k + 3 of the stage just ended, which turn blue
            ' when accepted (as 66 does above). Setting them red prepares them for the new stage.
            lb3.ForeColor = Color.Red 'de tekstkleur van alle rode removers terug rood maken
            lb10.ForeColor = Color.Red
            lb17.ForeColor = Color.Red
            lb24.ForeColor = Color.Red
            lb31.ForeColor = Color.Red
            lb38.ForeColor = Color.Red
            lb45.ForeColor = Color.Red
            lb52.ForeColor = Color.Red
            lb59.ForeColor = Color.Red
            lb66.ForeColor = Color.Red
            btHulp.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
        ElseIf Totaal = "40" And lbTel4.Text = "4" Then
            lb70.Text = ""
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
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' 71 leaves remainders 1, 7, 8 and 1 for 7, 8, 9 and 10, so it belongs to no stage.
    ''' </summary>
    Private Sub lb71_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb71.Click
        If lb71.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' 72 is 8·9 and 9·8, so it is valid in lbTel2 stages "3" and "4". As a multiple of both 8 and
    ''' 9, it is also the remover after 64 (divisor 8) or after 63 (divisor 9). As in cell 70, the
    ''' skip and remover branches come before the accepting ones.
    ''' </summary>
    Private Sub lb72_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb72.Click
        If lb72.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel2.Text = "3" And pic72.Visible = True Or lbTel2.Text = "4" And pic72.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False 'de woordtjes
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False 'de foutenvakjes
            lbRaad0.Visible = False
            lbRaad1.Visible = False 'de raadvakjes en boodschapvakjes
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal = "30" And Not (lb64.Text = "") And lbTel2.Text = "3" _
        Or Totaal = "40" And Not (lb63.Text = "") And lbTel2.Text = "4" Or Totaal = "20" And Not (lb64.Text = "") And lbTel4.Text = "2" Or Totaal = "30" And Not (lb63.Text = "") And lbTel4.Text = "3" Then
            ' With the goal met, 72 is refused while the previous remover still shows its number:
            ' 64 in the divisor-8 stages (lbTel2 "3", lbTel4 "2") and 63 in the divisor-9 stages
            ' (lbTel2 "4", lbTel4 "3").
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
        ElseIf Totaal = "30" And lbTel2.Text = "3" Then
            lb72.Text = ""
            lb72.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel2.Text = "3" And pic72.Visible = False Then
            lb72.ForeColor = Color.Blue
            pic72.Visible = True
            lbKlik.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "72 : 8    =    9"
            goedx.Visible = True
        ElseIf Totaal = "40" And lbTel2.Text = "4" Then
            lb72.Text = ""
            lb72.ForeColor = Color.Red
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel2.Text = "4" And pic72.Visible = False Then
            lb72.ForeColor = Color.Blue
            pic72.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "72 : 9    =    8"
            goedx.Visible = True
        ElseIf Totaal = "20" And lbTel4.Text = "2" Then
            lb72.Text = ""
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
        ElseIf Totaal = "30" And lbTel4.Text = "3" Then
            lb72.Text = ""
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
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' 73 = 10·7 + 3, so cell 73 counts only in lbTel4 stage "4" (remainder 3 after 10, goal 40),
    ''' where it is mid-series among 3, 13, …, 93.
    ''' </summary>
    Private Sub lb73_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb73.Click
        If lb73.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel4.Text = "4" And pic73.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False 'de woordtjes
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False 'de foutenvakjes
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False 'de raadvakjes en boodschapvakjes
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf lbTel4.Text = "4" And Not Totaal = "40" And pic73.Visible = False Then
            lb73.ForeColor = Color.Blue
            pic73.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "73 : 10    =    7 en rest 3"
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' 74 leaves remainders 4, 2, 2 and 4 for 7, 8, 9 and 10, so it belongs to no stage.
    ''' </summary>
    Private Sub lb74_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb74.Click
        If lb74.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' 75 = 8·9 + 3 = 9·8 + 3, so cell 75 counts in lbTel4 stages "2" and "3". In stage "2" it
    ''' closes 3, 11, …, 75 and gets the early-click check and goed3. In stage "3" it is mid-series
    ''' among 3, 12, …, 84.
    ''' </summary>
    Private Sub lb75_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb75.Click
        If lb75.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel4.Text = "2" And pic75.Visible = True Or lbTel4.Text = "3" And pic75.Visible = True Then
            lbKlik.Visible = True
            goed1.Visible = False 'de woordtjes
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False 'de foutenvakjes
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False 'de raadvakjes en boodschapvakjes
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal < "19" And lbTel4.Text = "2" Then
            lbInfo1.Visible = True 'je klikte niet op alle getallen die aan het deeltal voldoen
            lbInfo2.Visible = True 'je moet alle getallen aanklikken in de reeks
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
            lbInfo1.Text = tbNaam.Text + ", je hebt niet op alle getallen geklikt die 3 als rest hebben als je ze door 8 deelt. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 20 punten hebt."
        ElseIf lbTel4.Text = "2" And Not Totaal = "20" And pic75.Visible = False Then
            lb75.ForeColor = Color.Blue
            pic75.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False
            goed3.Visible = True
            pic0.Visible = False
            lbRaad4.Text = "75 : 8    =    9 en rest 3"
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And Not Totaal = "30" And pic75.Visible = False Then
            lb75.ForeColor = Color.Blue
            pic75.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "75 : 9    =    8 en rest 3"
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
