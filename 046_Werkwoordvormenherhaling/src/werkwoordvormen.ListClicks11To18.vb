' Handles clicks on the labels lb11y to lb18y, where each click's outcome depends on the clicked
' label's own text and on the texts of lbTel3 and lbTel4. If a label already shows one of its
' seven sentences, clicking it only makes picx visible. Otherwise lbTel3 is tested first and then
' lbTel4, each against a fixed set of strings. The first match writes the matching sentence into
' the label, colours it Purple on Bisque, and shows goedx together with either goed1 or goed2. If
' nothing matches, fout2 and foutx are shown, and no handler ever sets any of these controls back
' to hidden.
Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps lbTel3 values 1, 4, 5 and 8 and lbTel4 values 1, 5 and 11 to seven sentences. For
    ''' example, lbTel3 = "5" writes "Carolien heeft geroepen." and shows goed2, while lbTel3 = "4"
    ''' writes "al snurkend" and shows goed1 instead.
    ''' </summary>
    Private Sub lb11y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11y.Click
        ' The test lists exactly the seven sentences the branches below can write. A second click
        ' on a label that was already filled therefore lands here and only shows picx, rather than
        ' raising goed1 or goed2 again or falling through to fout2.
        If lb11y.Text = "Mijn hondje kwispelt." Or lb11y.Text = "al snurkend" Or _
        lb11y.Text = "Carolien heeft geroepen." Or lb11y.Text = "Oom parkeerde." Or _
        lb11y.Text = "Ik kijk nu." Or lb11y.Text = "Jullie speelden toen." Or _
        lb11y.Text = "Nadia heeft gerust." Then
            picx.Visible = True
            'eerste werkwoord ,kolom 1
        ElseIf lbTel3.Text = "1" Then
            lb11y.Text = "Mijn hondje kwispelt."
            ' Every matching branch in every handler applies the same Bisque and Purple colouring.
            ' Only the written text, and which of goed1 or goed2 becomes visible, differ between
            ' branches.
            lb11y.BackColor = Color.Bisque
            lb11y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb11y.Text = "al snurkend"
            lb11y.BackColor = Color.Bisque
            lb11y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lb11y.Text = "Carolien heeft geroepen."
            lb11y.BackColor = Color.Bisque
            lb11y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lb11y.Text = "Oom parkeerde."
            lb11y.BackColor = Color.Bisque
            lb11y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
            'eerste werkwoord ,kolom 2
        ElseIf lbTel4.Text = "1" Then
            lb11y.Text = "Ik kijk nu."
            lb11y.BackColor = Color.Bisque
            lb11y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lb11y.Text = "Jullie speelden toen."
            lb11y.BackColor = Color.Bisque
            lb11y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lb11y.Text = "Nadia heeft gerust."
            lb11y.BackColor = Color.Bisque
            lb11y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' Reached when the label is still unfilled and neither lbTel3 nor lbTel4 holds one of
            ' its values. The label's text and colours are left as they were, so the same label
            ' can still be filled by a later click.
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Follows the same scheme as lb11y_Click, with lbTel3 values 2, 4, 5 and 7 and lbTel4 values
    ''' 3, 7 and 10. The same value can give a different result here: lbTel3 = "4" writes "spelende
    ''' kleuters" with goed2, where lb11y_Click gives "al snurkend" with goed1.
    ''' </summary>
    Private Sub lb12y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12y.Click
        ' Only the seven sentences this handler writes itself count as filled. Text written by
        ' another handler is not in this list and would fall through to the branches below.
        If lb12y.Text = "Caro is teruggevonden." Or lb12y.Text = "spelende kleuters" Or _
        lb12y.Text = "al lezend" Or lb12y.Text = "al vermoeiend" Or _
        lb12y.Text = "al kijkend" Or lb12y.Text = "Jana heeft gespeeld." Or _
        lb12y.Text = "Wij rustten toen." Then
            picx.Visible = True
            'eerste werkwoord,kolom 1
        ElseIf lbTel3.Text = "2" Then
            lb12y.Text = "Caro is teruggevonden."
            lb12y.BackColor = Color.Bisque
            lb12y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb12y.Text = "spelende kleuters"
            lb12y.BackColor = Color.Bisque
            lb12y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lb12y.Text = "al lezend"
            lb12y.BackColor = Color.Bisque
            lb12y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lb12y.Text = "al vermoeiend"
            lb12y.BackColor = Color.Bisque
            lb12y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
            'eerste werkwoord ,kolom 2
        ElseIf lbTel4.Text = "3" Then
            lb12y.Text = "al kijkend"
            lb12y.BackColor = Color.Bisque
            lb12y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lb12y.Text = "Jana heeft gespeeld."
            lb12y.BackColor = Color.Bisque
            lb12y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lb12y.Text = "Wij rustten toen."
            lb12y.BackColor = Color.Bisque
            lb12y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Any other combination, including empty texts in both lbTel3 and lbTel4, ends here as
            ' a wrong answer.
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Uses lbTel3 values 1, 4, 6 and 7 and lbTel4 values 3, 8 and 12. Traced example: with lbTel3
    ''' = "6" and lbTel4 = "3", the lbTel3 branch wins, so the label reads "Bart hijgt." and goed2
    ''' is shown; "al vechtend" is never written.
    ''' </summary>
    Private Sub lb13y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13y.Click
        ' Guard for an already filled label. It must list the same seven strings that the branches
        ' of this handler assign.
        If lb13y.Text = "Lieve verhuist." Or lb13y.Text = "gevallen vriendin" Or _
        lb13y.Text = "Bart hijgt." Or lb13y.Text = "al glimlachend" Or _
        lb13y.Text = "al vechtend" Or lb13y.Text = "al vertellend" Or _
        lb13y.Text = "De kleuters slapen nu." Then
            picx.Visible = True
            'eerste werkwoord,kolom 1
        ElseIf lbTel3.Text = "1" Then
            lb13y.Text = "Lieve verhuist."
            lb13y.BackColor = Color.Bisque
            lb13y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb13y.Text = "gevallen vriendin"
            lb13y.BackColor = Color.Bisque
            lb13y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lb13y.Text = "Bart hijgt."
            lb13y.BackColor = Color.Bisque
            lb13y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lb13y.Text = "al glimlachend"
            lb13y.BackColor = Color.Bisque
            lb13y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
            'eerste werkwoord ,kolom 2
        ElseIf lbTel4.Text = "3" Then
            lb13y.Text = "al vechtend"
            lb13y.BackColor = Color.Bisque
            lb13y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lb13y.Text = "al vertellend"
            lb13y.BackColor = Color.Bisque
            lb13y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lb13y.Text = "De kleuters slapen nu."
            lb13y.BackColor = Color.Bisque
            lb13y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' The wrong-answer indicators are the same controls for all eight labels. Once any
            ' label has shown them, they stay visible through later correct clicks.
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Uses lbTel3 values 2, 4, 5 and 7 and lbTel4 values 2, 7 and 10. Every lbTel4 branch here
    ''' shows goed1, while three of the four lbTel3 branches show goed2.
    ''' </summary>
    Private Sub lb14y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14y.Click
        ' The guard strings must stay character-for-character identical to the texts the branches
        ' write, including the space before "?" in "Heb ik je verteld ?" and the spelling of "al
        ' terukerend". If the two ever differ, a filled label is no longer recognised, and a later
        ' click runs the branches again.
        If lb14y.Text = "glimmende wagens" Or lb14y.Text = "toegejuichte renner" Or _
        lb14y.Text = "uitgestelde schoolreis" Or lb14y.Text = "al terukerend" Or _
        lb14y.Text = "Hij vocht toen." Or lb14y.Text = "Heb ik je verteld ?" Or _
        lb14y.Text = "Jullie sliepen toen." Then
            picx.Visible = True
            'eerste werkwoord,kolom 1
        ElseIf lbTel3.Text = "2" Then
            lb14y.Text = "glimmende wagens"
            lb14y.BackColor = Color.Bisque
            lb14y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb14y.Text = "toegejuichte renner"
            lb14y.BackColor = Color.Bisque
            lb14y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lb14y.Text = "uitgestelde schoolreis"
            lb14y.BackColor = Color.Bisque
            lb14y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lb14y.Text = "al terukerend"
            lb14y.BackColor = Color.Bisque
            lb14y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
            'eerste werkwoord,kolom 2
        ElseIf lbTel4.Text = "2" Then
            lb14y.Text = "Hij vocht toen."
            lb14y.BackColor = Color.Bisque
            lb14y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lb14y.Text = "Heb ik je verteld ?"
            lb14y.BackColor = Color.Bisque
            lb14y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lb14y.Text = "Jullie sliepen toen."
            lb14y.BackColor = Color.Bisque
            lb14y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' No value is parsed as a number, so text such as "02" or " 2" in lbTel3 or lbTel4
            ' matches nothing and ends here.
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Uses lbTel3 values 2, 3, 6 and 7 and lbTel4 values 1, 5 and 11. Example: lbTel4 = "11"
    ''' together with lbTel3 = "4" (not listed here) writes "Heb je goed geslapen ?" and shows
    ''' goed2.
    ''' </summary>
    Private Sub lb15y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15y.Click
        ' A filled label is detected by its own text alone. The form keeps no separate flag, so
        ' changing a sentence means editing both this list and the matching branch.
        If lb15y.Text = "Dennis heeft bewonderd." Or lb15y.Text = "De vrienden troostten toen." Or _
        lb15y.Text = "De kleuters joelen." Or lb15y.Text = "Wie heeft dat stukgegooid ?" Or _
        lb15y.Text = "Jij vecht nu." Or lb15y.Text = "Ria vertelde toen." Or _
        lb15y.Text = "Heb je goed geslapen ?" Then
            picx.Visible = True
            'eerste werkwoord ,kolom 1
        ElseIf lbTel3.Text = "2" Then
            lb15y.Text = "Dennis heeft bewonderd."
            lb15y.BackColor = Color.Bisque
            lb15y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb15y.Text = "De vrienden troostten toen."
            lb15y.BackColor = Color.Bisque
            lb15y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lb15y.Text = "De kleuters joelen."
            lb15y.BackColor = Color.Bisque
            lb15y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lb15y.Text = "Wie heeft dat stukgegooid ?"
            lb15y.BackColor = Color.Bisque
            lb15y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
            'eerste werkwoord ,kolom 2
        ElseIf lbTel4.Text = "1" Then
            lb15y.Text = "Jij vecht nu."
            lb15y.BackColor = Color.Bisque
            lb15y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lb15y.Text = "Ria vertelde toen."
            lb15y.BackColor = Color.Bisque
            lb15y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lb15y.Text = "Heb je goed geslapen ?"
            lb15y.BackColor = Color.Bisque
            lb15y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' As in the other handlers, a wrong click raises fout2 and foutx but neither hides
            ' goed1, goed2 or goedx nor changes picx.
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Uses lbTel3 values 1, 3, 6 and 8 and lbTel4 values 4, 6 and 9. With lbTel3 = "6" and lbTel4
    ''' = "6", only the lbTel3 branch runs and the label reads "Karen zoent.".
    ''' </summary>
    Private Sub lb16y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16y.Click
        ' Includes "al slapend", written by the lbTel4 = "9" branch, so that a label filled
        ' through lbTel4 is also recognised on the next click.
        If lb16y.Text = "De meisjes zingen." Or lb16y.Text = "Jij hoort goed." Or _
        lb16y.Text = "Karen zoent." Or lb16y.Text = "De bejaarden genieten." Or _
        lb16y.Text = "Hebben jullie gevochten ?" Or lb16y.Text = "Lucien vertelt nu." Or _
        lb16y.Text = "al slapend" Then
            picx.Visible = True
            'eerste werkwoord ,kolom 1
        ElseIf lbTel3.Text = "1" Then
            lb16y.Text = "De meisjes zingen."
            lb16y.BackColor = Color.Bisque
            lb16y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb16y.Text = "Jij hoort goed."
            lb16y.BackColor = Color.Bisque
            lb16y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lb16y.Text = "Karen zoent."
            lb16y.BackColor = Color.Bisque
            lb16y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lb16y.Text = "De bejaarden genieten."
            lb16y.BackColor = Color.Bisque
            lb16y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
            'eerste werkwoord ,kolom 2
        ElseIf lbTel4.Text = "4" Then
            lb16y.Text = "Hebben jullie gevochten ?"
            lb16y.BackColor = Color.Bisque
            lb16y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lb16y.Text = "Lucien vertelt nu."
            lb16y.BackColor = Color.Bisque
            lb16y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lb16y.Text = "al slapend"
            lb16y.BackColor = Color.Bisque
            lb16y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Wrong-answer path for lb16y. The label stays clickable with its current text.
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Uses lbTel3 values 2, 3, 5 and 8 and lbTel4 values 4, 5 and 11. lbTel3 = "5" writes "De
    ''' schuur is uitgebrand." with goed1, while lbTel4 = "5" writes "De vriendinnen troostten
    ''' toen." with goed1 only when lbTel3 is not one of the listed values.
    ''' </summary>
    Private Sub lb17y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb17y.Click
        ' Seven strings for seven branches. Adding a branch without adding its text here would let
        ' a filled label award goedx again on the next click.
        If lb17y.Text = "al berispend" Or lb17y.Text = "Ik steel nooit." Or _
        lb17y.Text = "De schuur is uitgebrand." Or lb17y.Text = "De kleuters huilden." Or _
        lb17y.Text = "gevallen appels" Or lb17y.Text = "De vriendinnen troostten toen." Or _
        lb17y.Text = "De kip is gebraden." Then
            picx.Visible = True
            'eerste werkwoord,kolom 1
        ElseIf lbTel3.Text = "2" Then
            lb17y.Text = "al berispend"
            lb17y.BackColor = Color.Bisque
            lb17y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb17y.Text = "Ik steel nooit."
            lb17y.BackColor = Color.Bisque
            lb17y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lb17y.Text = "De schuur is uitgebrand."
            lb17y.BackColor = Color.Bisque
            lb17y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lb17y.Text = "De kleuters huilden."
            lb17y.BackColor = Color.Bisque
            lb17y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
            'eerste werkwoord ,kolom 2
        ElseIf lbTel4.Text = "4" Then
            lb17y.Text = "gevallen appels"
            lb17y.BackColor = Color.Bisque
            lb17y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lb17y.Text = "De vriendinnen troostten toen."
            lb17y.BackColor = Color.Bisque
            lb17y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lb17y.Text = "De kip is gebraden."
            lb17y.BackColor = Color.Bisque
            lb17y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Shown for every unmatched combination, for example lbTel3 = "1" with lbTel4 = "2",
            ' since neither value appears in this handler's lists.
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Uses lbTel3 values 2, 4, 6 and 8 and lbTel4 values 2, 6 and 10. Example: with lbTel3 = "4",
    ''' the label reads "al voetballend" and goed1 is shown. With lbTel3 = "3" and lbTel4 = "10", it
    ''' reads "De mannen braadden toen." and goed2 is shown.
    ''' </summary>
    Private Sub lb18y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb18y.Click
        ' The guard here runs over four continuation lines but still lists exactly the seven
        ' sentences this handler writes.
        If lb18y.Text = "doorweekte kleren" Or lb18y.Text = "al voetballend" Or _
        lb18y.Text = "Johan blies." Or lb18y.Text = "Stefaan bibbert." Or _
        lb18y.Text = "De bladeren vielen toen." Or _
        lb18y.Text = "De vrienden troosten nu." Or lb18y.Text = "De mannen braadden toen." Then
            picx.Visible = True
            'eerste werkwoord ,kolom 1
        ElseIf lbTel3.Text = "2" Then
            lb18y.Text = "doorweekte kleren"
            lb18y.BackColor = Color.Bisque
            lb18y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb18y.Text = "al voetballend"
            lb18y.BackColor = Color.Bisque
            lb18y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lb18y.Text = "Johan blies."
            lb18y.BackColor = Color.Bisque
            lb18y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lb18y.Text = "Stefaan bibbert."
            lb18y.BackColor = Color.Bisque
            lb18y.ForeColor = Color.Purple
            goed1.Visible = True
            goedx.Visible = True
            'eerste werkwoord ,kolom 2
        ElseIf lbTel4.Text = "2" Then
            lb18y.Text = "De bladeren vielen toen."
            lb18y.BackColor = Color.Bisque
            lb18y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lb18y.Text = "De vrienden troosten nu."
            lb18y.BackColor = Color.Bisque
            lb18y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lb18y.Text = "De mannen braadden toen."
            lb18y.BackColor = Color.Bisque
            lb18y.ForeColor = Color.Purple
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Last fallback of the form's clicks on lb11y to lb18y. It marks a wrong answer and
            ' leaves lb18y unchanged.
            fout2.Visible = True
            foutx.Visible = True

        End If

    End Sub
End Class
