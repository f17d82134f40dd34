' Shows the word to copy for the current dictation step when the word button is pressed. It first
' hides the four feedback controls and the button itself, then puts a prompt that starts with the
' name typed in tbNaam into raad0. Three independent If chains then read the counter labels
' lbTel4, lbTel5 and lbTel6. Each chain has its own ten-word list: odd values 1 through 19 show a
' word split by a space, and 21 through 30 show the same ten words joined, in the same order. A
' later chain that matches overwrites whatever an earlier one wrote.
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gets its result only by exact string comparison of the label texts, so a value such as "01"
    ''' or " 1" matches nothing. If no counter matches (an even value below 20, zero, empty or above
    ''' 30), woord keeps its previous text and visibility, because this handler never hides or
    ''' clears it.
    ''' </summary>
    Private Sub btWoord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btWoord.Click
        ' Hides the feedback controls from the previous answer so only the prompt and the new word
        ' stay on screen.
        goed1a.Visible = False
        raad1.Visible = False
        goed2a.Visible = False
        raad2.Visible = False
        ' Hiding the button stops a second click until other code shows it again; a second click
        ' would only redraw the same word.
        btWoord.Visible = False
        ' Replaces the whole prompt each time, so any earlier text in raad0 is lost even when no
        ' word matches below.
        raad0.Text = tbNaam.Text & ", bekijk het woord goed om het zonder fouten te schrijven."

        ' For example, lbTel4 = "3" shows "dwerg muts" and lbTel4 = "22" shows "dwergmuts". In
        ' both cases position 2 of this list is shown, first split and then joined.
        If lbTel4.Text = ("1") Then
            woord.Visible = True
            woord.Text = "melk fles"
        ElseIf lbTel4.Text = ("3") Then
            woord.Visible = True
            woord.Text = "dwerg muts"
        ElseIf lbTel4.Text = ("5") Then
            woord.Visible = True
            woord.Text = "fiets pomp"
        ElseIf lbTel4.Text = ("7") Then
            woord.Visible = True
            woord.Text = "fruit schaal"
        ElseIf lbTel4.Text = ("9") Then
            woord.Visible = True
            woord.Text = "nacht rust"
        ElseIf lbTel4.Text = ("11") Then
            woord.Visible = True
            woord.Text = "zwem broek"
        ElseIf lbTel4.Text = ("13") Then
            woord.Visible = True
            woord.Text = "verf kwast"
        ElseIf lbTel4.Text = ("15") Then
            woord.Visible = True
            woord.Text = "vilt stift"
        ElseIf lbTel4.Text = ("17") Then
            woord.Visible = True
            woord.Text = "klets praat"
        ElseIf lbTel4.Text = ("19") Then
            woord.Visible = True
            woord.Text = "schoon schrift"
        ElseIf lbTel4.Text = ("21") Then
            woord.Visible = True
            woord.Text = "melkfles"
        ElseIf lbTel4.Text = ("22") Then
            woord.Visible = True
            woord.Text = "dwergmuts"
        ElseIf lbTel4.Text = ("23") Then
            woord.Visible = True
            woord.Text = "fietspomp"
        ElseIf lbTel4.Text = ("24") Then
            woord.Visible = True
            woord.Text = "fruitschaal"
        ElseIf lbTel4.Text = ("25") Then
            woord.Visible = True
            woord.Text = "nachtrust"
        ElseIf lbTel4.Text = ("26") Then
            woord.Visible = True
            woord.Text = "zwembroek"
        ElseIf lbTel4.Text = ("27") Then
            woord.Visible = True
            woord.Text = "verfkwast"
        ElseIf lbTel4.Text = ("28") Then
            woord.Visible = True
            woord.Text = "viltstift"
        ElseIf lbTel4.Text = ("29") Then
            woord.Visible = True
            woord.Text = "kletspraat"
        ElseIf lbTel4.Text = ("30") Then
            woord.Visible = True
            woord.Text = "schoonschrift"
        End If

        ' Runs whether or not the lbTel4 chain matched. If lbTel4 and lbTel5 both hold a listed
        ' value, woord ends with this chain's word.
        If lbTel5.Text = ("1") Then
            woord.Visible = True
            woord.Text = "kerst markt"
        ElseIf lbTel5.Text = ("3") Then
            woord.Visible = True
            woord.Text = "herfst storm"
        ElseIf lbTel5.Text = ("5") Then
            woord.Visible = True
            woord.Text = "borst streek"
        ElseIf lbTel5.Text = ("7") Then
            woord.Visible = True
            woord.Text = "spring plank"
        ElseIf lbTel5.Text = ("9") Then
            woord.Visible = True
            woord.Text = "inkt vlek"
        ElseIf lbTel5.Text = ("11") Then
            woord.Visible = True
            woord.Text = "koorts droom"
        ElseIf lbTel5.Text = ("13") Then
            woord.Visible = True
            woord.Text = "licht straal"
        ElseIf lbTel5.Text = ("15") Then
            woord.Visible = True
            woord.Text = "straat dienst"
        ElseIf lbTel5.Text = ("17") Then
            woord.Visible = True
            woord.Text = "straf schop"
        ElseIf lbTel5.Text = ("19") Then
            woord.Visible = True
            woord.Text = "spreek angst"
        ElseIf lbTel5.Text = ("21") Then
            woord.Visible = True
            woord.Text = "kerstmarkt"
        ElseIf lbTel5.Text = ("22") Then
            woord.Visible = True
            woord.Text = "herfststorm"
        ElseIf lbTel5.Text = ("23") Then
            woord.Visible = True
            woord.Text = "borststreek"
        ElseIf lbTel5.Text = ("24") Then
            woord.Visible = True
            woord.Text = "springplank"
        ElseIf lbTel5.Text = ("25") Then
            woord.Visible = True
            woord.Text = "inktvlek"
        ElseIf lbTel5.Text = ("26") Then
            woord.Visible = True
            woord.Text = "koortsdroom"
        ElseIf lbTel5.Text = ("27") Then
            woord.Visible = True
            woord.Text = "lichtstraal"
        ElseIf lbTel5.Text = ("28") Then
            woord.Visible = True
            woord.Text = "straatdienst"
        ElseIf lbTel5.Text = ("29") Then
            woord.Visible = True
            woord.Text = "strafschop"
        ElseIf lbTel5.Text = ("30") Then
            woord.Visible = True
            woord.Text = "spreekangst"
        End If

        ' Last chain, so its word wins over both earlier lists whenever lbTel6 holds a listed
        ' value. For example, lbTel4 = "5" and lbTel6 = "5" leave woord showing "fruit taart", not
        ' "fiets pomp".
        If lbTel6.Text = ("1") Then
            woord.Visible = True
            woord.Text = "berg gids"
        ElseIf lbTel6.Text = ("3") Then
            woord.Visible = True
            woord.Text = "sneeuw wit"
        ElseIf lbTel6.Text = ("5") Then
            woord.Visible = True
            woord.Text = "fruit taart"
        ElseIf lbTel6.Text = ("7") Then
            woord.Visible = True
            woord.Text = "kruis spin"
        ElseIf lbTel6.Text = ("9") Then
            woord.Visible = True
            woord.Text = "hand doek"
        ElseIf lbTel6.Text = ("11") Then
            woord.Visible = True
            woord.Text = "melk koe"
        ElseIf lbTel6.Text = ("13") Then
            woord.Visible = True
            woord.Text = "voor rang"
        ElseIf lbTel6.Text = ("15") Then
            woord.Visible = True
            woord.Text = "muis stil"
        ElseIf lbTel6.Text = ("17") Then
            woord.Visible = True
            woord.Text = "fluit toon"
        ElseIf lbTel6.Text = ("19") Then
            woord.Visible = True
            woord.Text = "hand druk"
        ElseIf lbTel6.Text = ("21") Then
            woord.Visible = True
            woord.Text = "berggids"
        ElseIf lbTel6.Text = ("22") Then
            woord.Visible = True
            woord.Text = "sneeuwwit"
        ElseIf lbTel6.Text = ("23") Then
            woord.Visible = True
            woord.Text = "fruittaart"
        ElseIf lbTel6.Text = ("24") Then
            woord.Visible = True
            woord.Text = "kruisspin"
        ElseIf lbTel6.Text = ("25") Then
            woord.Visible = True
            woord.Text = "handdoek"
        ElseIf lbTel6.Text = ("26") Then
            woord.Visible = True
            woord.Text = "melkkoe"
        ElseIf lbTel6.Text = ("27") Then
            woord.Visible = True
            woord.Text = "voorrang"
        ElseIf lbTel6.Text = ("28") Then
            woord.Visible = True
            woord.Text = "muisstil"
        ElseIf lbTel6.Text = ("29") Then
            woord.Visible = True
            woord.Text = "fluittoon"
        ElseIf lbTel6.Text = ("30") Then
            woord.Visible = True
            woord.Text = "handdruk"
        End If

    End Sub
End Class
