' Runs a click-through exercise in which two text counters, lbTel1 and lbTel2, record the step the
' learner is on, and each step is answered by clicking one of a pair of labels. Clicking a plain
' label lbN is a wrong pick: when a counter holds one of that label's step values, the label turns
' light sky blue, fout0 and foutx appear, and raad4a and raad4b are filled with a two-part text
' ending in a question mark, while the counter stays where it is. Clicking the matching lbNa label
' is the right pick: it moves the counter one step on, paints lbN lemon chiffon and lbNa red, and
' shows goed1 or goed2 together with goedx. Every handler tests lbTel1 before lbTel2, so the
' second counter is only acted on when the first holds none of that handler's values. Step values
' are compared as exact strings: label N answers to N, 10+N and 20+N, written "11-" and "21-" for
' label 1.
Partial Public Class pv_tt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wrong pick for a step on label 1. No branch touches lbTel1 or lbTel2, so the learner stays
    ''' on the same step and can click again, and each later wrong click overwrites raad4a and
    ''' raad4b.
    ''' </summary>
    Private Sub lb1_Click_1(sender As Object, e As EventArgs) Handles lb1.Click

        ' The trailing dash in "11-" and "21-" is part of the value: a counter holding plain "11"
        ' or "21" matches no branch here. lb1a tests the same dashed strings.
        If lbTel1.Text = "1" Then
            ' The light sky blue stays on lb1 until a right pick on lb1a repaints it lemon
            ' chiffon; nothing in this handler resets it.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werkt"
            raad4b.Text = "vader ?"
            foutx.Visible = True


        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Krijg"
            raad4b.Text = "ik ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "21-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bederf"
            raad4b.Text = "je ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Openen"
            raad4b.Text = "we ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Omhelst"
            raad4b.Text = "de kleuter ?"
            foutx.Visible = True

        ElseIf lbTel2.Text = "21-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vermoeden"
            raad4b.Text = "de agenten ?"
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Wrong pick for step values "2", "12" and "22", following the same pattern as lb1_Click_1.
    ''' The counter does not change, so only a click on lb2a moves past this step.
    ''' </summary>
    Private Sub lb2_Click_1(sender As Object, e As EventArgs) Handles lb2.Click

        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Leeft"
            raad4b.Text = "jouw hond ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Sterft"
            raad4b.Text = "iedereen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Kletst"
            raad4b.Text = "mijn zus ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Schrijven"
            raad4b.Text = "we ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Antwoord"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verbaast"
            raad4b.Text = "dat nieuws ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Wrong pick for "3", "13" and "23". These are the values that lb2a produces, so this handler
    ''' takes over after a right pick on label 2.
    ''' </summary>
    Private Sub lb3_Click_1(sender As Object, e As EventArgs) Handles lb3.Click

        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Rijden"
            raad4b.Text = "we ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vind"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verdrijft"
            raad4b.Text = "die bengel ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Geloven"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Regent"
            raad4b.Text = "het ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verlies"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Wrong pick for "4", "14" and "24", which are the values lb3a writes into either counter.
    ''' </summary>
    Private Sub lb4_Click_1(sender As Object, e As EventArgs) Handles lb4.Click

        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Leren"
            raad4b.Text = "de leerlingen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Juichen"
            raad4b.Text = "die mensen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Brandt"
            raad4b.Text = "het haardvuur ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Rekenen"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vrezen"
            raad4b.Text = "die mannen ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verzenden"
            raad4b.Text = "je ouders ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Wrong pick for "5", "15" and "25". These are the values lb4a produces, so this handler takes
    ''' over after a right pick on label 4.
    ''' </summary>
    Private Sub lb5_Click_1(sender As Object, e As EventArgs) Handles lb5.Click

        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Lijdt"
            raad4b.Text = "mijn nichtje ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bereidt"
            raad4b.Text = "papa ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Sneeuwt"
            raad4b.Text = "het ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Reis"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verbiedt"
            raad4b.Text = "je vader ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verzamel"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Wrong pick for "6", "16" and "26". Like the other lbN handlers, it leaves both counters
    ''' alone, so a wrong pick never blocks the right one afterwards.
    ''' </summary>
    Private Sub lb6_Click_1(sender As Object, e As EventArgs) Handles lb6.Click

        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Blijft"
            raad4b.Text = "mijn vriend ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Beleven"
            raad4b.Text = "de kinderen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Grazen"
            raad4b.Text = "dertig koeien ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Glijden"
            raad4b.Text = "de kinderen ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vertrekken"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Braadt"
            raad4b.Text = "je zus ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Example: with lbTel1 = "17", clicking lb7 takes the second branch and fills raad4a and
    ''' raad4b with that step's two parts. Any lbTel1 value other than "7", "17" or "27" drops
    ''' through to the lbTel2 tests.
    ''' </summary>
    Private Sub lb7_Click_1(sender As Object, e As EventArgs) Handles lb7.Click

        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Denk"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Huilt"
            raad4b.Text = "de kleuter ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Leest"
            raad4b.Text = "die ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Babbelt"
            raad4b.Text = "die ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bevriezen"
            raad4b.Text = "mijn voeten ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bewondert"
            raad4b.Text = "oom ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A click when neither counter holds "8", "18" or "28" falls through every branch and changes
    ''' nothing, not even the label colour.
    ''' </summary>
    Private Sub lb8_Click_1(sender As Object, e As EventArgs) Handles lb8.Click

        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Durf"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Raad"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Luistert"
            raad4b.Text = "je broertje ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Nies"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wordt"
            raad4b.Text = "mijn zus ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verwondt"
            raad4b.Text = "de gangster ?"
            foutx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Only the shared fout0 and foutx indicators mark the error. raad4a and raad4b hold the text
    ''' of whichever wrong pick was made last, whatever its label.
    ''' </summary>
    Private Sub lb9_Click_1(sender As Object, e As EventArgs) Handles lb9.Click

        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Snijdt"
            raad4b.Text = "broertje ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Draven"
            raad4b.Text = "de paarden ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bonst"
            raad4b.Text = "mijn hart ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bied"
            raad4b.Text = "jij ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Begin"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vergezellen"
            raad4b.Text = "mijn vrienden ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Label 10 follows the same N, 10+N, 20+N rule. That is why "20" and "30" are tested here and
    ''' not in lb1_Click_1 or lb2_Click_1.
    ''' </summary>
    Private Sub lb10_Click_1(sender As Object, e As EventArgs) Handles lb10.Click

        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bloedt"
            raad4b.Text = "zijn vinger ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zingt"
            raad4b.Text = "dat meisje ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vermeldt"
            raad4b.Text = "deze brief ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wandel"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Word"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Woeden"
            raad4b.Text = "stormen ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Right pick for a step on label 1. Each branch moves its counter one step on, e.g. "11-" becomes
    ''' "12". After that, lb1 and lb1a no longer match that counter, and lb2 and lb2a take over.
    ''' </summary>
    Private Sub lb1a_Click(sender As Object, e As EventArgs) Handles lb1a.Click

        ' Because the chain is ElseIf, at most one counter moves per click, even when lbTel1 and
        ' lbTel2 both sit on label 1. The new value is not tested again within the same click.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            ' This repaints any light sky blue left on lb1 by a wrong pick. The red fore colour
            ' then marks lb1a as picked.
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True ' seconde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True ' seconde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel1.Text = "21-" Then
            lbTel1.Text = "22"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True ' seconde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then ' tweede telwoord ?
            ' Example: lbTel1 = "7" and lbTel2 = "1" fail the three lbTel1 tests, so lbTel2
            ' becomes "2", and from then on lb2 and lb2a answer for the second counter.
            lbTel2.Text = "2"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True ' seconde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel2.Text = "11-" Then
            lbTel2.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True ' seconde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel2.Text = "21-" Then
            lbTel2.Text = "22"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True ' seconde goede stap wordt getoond 
            goedx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Right pick for a step on label 2. It moves "2", "12" or "22" one step on so that lb3 and
    ''' lb3a take over. It shows goed2 where lb1a and lb3a show goed1, so the two indicators
    ''' alternate from label to label.
    ''' </summary>
    Private Sub lb2a_Click(sender As Object, e As EventArgs) Handles lb2a.Click

        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True ' derde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True ' derde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True ' derde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True ' derde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True ' derde goede stap wordt getoond 
            goedx.Visible = True

        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True ' derde goede stap wordt getoond 
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Right pick for a step on label 3: "3" becomes "4", "13" becomes "14" and "23" becomes "24".
    ''' </summary>
    Private Sub lb3a_Click(sender As Object, e As EventArgs) Handles lb3a.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            ' goed1 is the same indicator that lb1a sets. No handler here sets goed1, goed2 or
            ' goedx back to False, so once shown they stay visible.
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Right pick for a step on label 4. It turns "4", "14" or "24" into "5", "15" or "25", the
    ''' values lb5_Click_1 tests, and it shows goed2 as lb2a does.
    ''' </summary>
    Private Sub lb4a_Click(sender As Object, e As EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' Setting the fore colour before the back colour in this branch gives the same result
            ' as the reverse order, because the two assignments are independent.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            ' Last branch: a lbTel2 of "24" becomes "25". A counter value not listed in this chain
            ' makes the click do nothing at all.
            lbTel2.Text = "25"
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

End Class
