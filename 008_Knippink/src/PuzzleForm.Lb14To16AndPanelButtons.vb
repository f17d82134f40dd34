' Handles clicks on three clue labels of a word exercise, plus the form's name, info, web and
' on/off panels. The clue handlers read and advance the shared step counters SeriesCounter3,
' SeriesCounter6 and SeriesCounter9, so a series only moves on when the right label is clicked at
' the right step. btSluit starts a run: once a valid name and tbFam are entered, it resets all ten
' counters to "0" and sets SeriesCounter1 to "1+", which btSluiten later reads. The info, web and
' on/off handlers only toggle the visibility of paired controls, so each close button undoes what
' its opener showed.
Partial Public Class PuzzleForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each clue label is right only at certain steps of the exercise. SeriesCounter3, SeriesCounter6 and
    ''' SeriesCounter9 hold the step as text and are compared as exact strings. The first branch that
    ''' matches wins, so SeriesCounter3 is tested before SeriesCounter6 and SeriesCounter9. A match advances
    ''' that counter by one, writes the word into an answer label and empties the clue.
    ''' </summary>
    Private Sub lb14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel14.Click
        ' Steps chain across handlers: at SeriesCounter3 "25" this label moves it to "26", and at
        ' "26" the next correct click is ClueLabel15, which moves it to "27".
        If SeriesCounter3.Text = "25" Then
            SeriesCounter3.Text = "26"
            AnswerBottomLabel10.Text = "valk"
            ClueLabel14.Text = ""
            ' Each correct answer shows one of goed1a and goed2a and hides the other; which one is
            ' fixed per step, not per label, as the SeriesCounter6 "18" branch below shows goed1a
            ' instead.
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "10" Then
            SeriesCounter6.Text = "11"
            AnswerBottomLabel10.Text = "stoet"
            ClueLabel14.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "18" Then
            SeriesCounter6.Text = "19"
            AnswerBottomLabel3.Text = "twee"
            ClueLabel14.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "11" Then
            SeriesCounter9.Text = "12"
            AnswerBottomLabel11.Text = "part"
            ClueLabel14.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "21" Then
            SeriesCounter9.Text = "22"
            AnswerBottomLabel6.Text = "graat"
            ClueLabel14.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        Else
            ' A wrong click changes no counter and keeps the clue text, so the same label can
            ' still be right at a later step; the correct branches in these handlers never hide
            ' fout1a or foutx again.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as ClueLabel14. For example, with SeriesCounter3 at "1" a click sets it to "2" and
    ''' puts the word in AnswerBottomLabel1.
    ''' </summary>
    Private Sub lb15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel15.Click
        ' After a match the label is left blank but still clickable, and a later click succeeds
        ' only if a counter has reached another step listed here.
        If SeriesCounter3.Text = "1" Then
            SeriesCounter3.Text = "2"
            AnswerBottomLabel1.Text = "pink"
            ClueLabel15.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "26" Then
            SeriesCounter3.Text = "27"
            AnswerBottomLabel11.Text = "volk"
            ClueLabel15.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "15" Then
            SeriesCounter6.Text = "16"
            AnswerBottomLabel15.Text = "slak"
            ClueLabel15.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "22" Then
            SeriesCounter6.Text = "23"
            AnswerBottomLabel7.Text = "kruit"
            ClueLabel15.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "4" Then
            SeriesCounter9.Text = "5"
            AnswerBottomLabel4.Text = "nipt"
            ClueLabel15.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as ClueLabel14, with two steps each for SeriesCounter3, SeriesCounter6 and
    ''' SeriesCounter9. SeriesCounter9 goes from "11" to "12" through ClueLabel14 and from "12" to
    ''' "13" here, so those two labels must be clicked in that order.
    ''' </summary>
    Private Sub lb16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClueLabel16.Click
        If SeriesCounter3.Text = "13" Then
            SeriesCounter3.Text = "14"
            AnswerBottomLabel13.Text = "kust"
            ClueLabel16.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter3.Text = "30" Then
            SeriesCounter3.Text = "31"
            AnswerBottomLabel15.Text = "rept"
            ClueLabel16.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "8" Then
            SeriesCounter6.Text = "9"
            AnswerBottomLabel8.Text = "lamp"
            ClueLabel16.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter6.Text = "29" Then
            SeriesCounter6.Text = "30"
            AnswerBottomLabel14.Text = "pruik"
            ClueLabel16.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "12" Then
            SeriesCounter9.Text = "13"
            AnswerBottomLabel12.Text = "kast"
            ClueLabel16.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            CorrectImage.Visible = True
        ElseIf SeriesCounter9.Text = "19" Then
            SeriesCounter9.Text = "20"
            AnswerBottomLabel4.Text = "toets"
            ClueLabel16.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            CorrectImage.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click

        ' The author info opens only while the name panel or Panel1 is showing; otherwise the menu
        ' click does nothing.
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        Else
            If Panel1.Visible = True Then
                btSluiten.Visible = True
                infopanel.Visible = True
                auteurspanel.Visible = True
            End If
        End If

    End Sub

    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click

        ' This is a string comparison, not a numeric one: "1+" from btSluit sorts after "1", and
        ' "0" is caught by the second test, so both values close the panels. Text that sorts
        ' before "1" and isn't "0", such as an empty string, leaves them open.
        If SeriesCounter1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        Else
            If SeriesCounter1.Text = "0" Then
                btSluiten.Visible = False
                infopanel.Visible = False
                auteurspanel.Visible = False
            End If
        End If

    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click

        ' The name is accepted only if NameTextBox is non-empty and differs from each word in this
        ' fixed, case-sensitive list, and tbFam is non-empty. VB's And evaluates every comparison
        ' rather than stopping at the first false one; none of them has side effects.
        If NameTextBox.Text <> "" And NameTextBox.Text <> "zot" And NameTextBox.Text <> "gek" And NameTextBox.Text <> "ezel" And NameTextBox.Text <> "x" And NameTextBox.Text <> "nar" And NameTextBox.Text <> "domoor" And NameTextBox.Text <> "dommerik" And NameTextBox.Text <> "Zot" And NameTextBox.Text <> "Gek" And NameTextBox.Text <> "Ezel" And NameTextBox.Text <> "Nar" And NameTextBox.Text <> "Domoor" And NameTextBox.Text <> "Dommerik" And NameTextBox.Text <> "xxx" And NameTextBox.Text <> "clown" And NameTextBox.Text <> "Clown" And NameTextBox.Text <> "kwibus" And NameTextBox.Text <> "Kwibus" And NameTextBox.Text <> "aap" And NameTextBox.Text <> "Aap" And NameTextBox.Text <> "kalf" And NameTextBox.Text <> "Kalf" And NameTextBox.Text <> "koe" And NameTextBox.Text <> "Koe" And NameTextBox.Text <> "geit" And tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = True
            SeriesCounter1.Text = "1+"
            SeriesCounter2.Text = "0"
            ' None of the three clue handlers above matches at "0", so no clue is right until a
            ' counter is moved past its start.
            SeriesCounter3.Text = "0"
            SeriesCounter4.Text = "0"
            SeriesCounter5.Text = "0"
            SeriesCounter6.Text = "0"
            SeriesCounter7.Text = "0"
            SeriesCounter8.Text = "0"
            SeriesCounter9.Text = "0"
            SeriesCounter10.Text = "0"
            EvaluationLabel2.Text = Me.NameTextBox.Text & " !"
        Else
            ' A rejected entry only shows the Raad hint and btOK; the fields keep their text, so
            ' the user can edit them and press btSluit again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' When a name is present, focus moves to tbFam; with no name, focus stays where it is.
        If NameTextBox.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' The page opened is whatever address the text of tbCyrono holds.
        Cyrono.Navigate(tbCyrono.Text)

        btCyronoStop.Visible = True

        webpanel.Visible = True
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        ' Does the same as mnWebstek_Click, so any change to one should be made in the other as
        ' well.
        Cyrono.Navigate(tbCyrono.Text)

        btCyronoStop.Visible = True

        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click

        ' Only visibility changes here; nothing is called on Cyrono.
        btCyronoStop.Visible = False

        webpanel.Visible = False

    End Sub

    ''' <summary>
    ''' On and Exit mirror each other: each shows the other's button and swaps the label and
    ''' picture, so exactly one of OnButton and OffButton is visible.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnButton.Click
        OffButton.Visible = True
        OnButton.Visible = False
        OffLabel.Visible = True
        OnPicture.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffButton.Click
        OnButton.Visible = True
        OffButton.Visible = False
        OffLabel.Visible = False
        OnPicture.Visible = True
    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click

        ' Start uses whatever start settings ProcessRapport already holds; this handler sets none
        ' and does not wait for it.
        ProcessRapport.Start()

    End Sub

End Class
