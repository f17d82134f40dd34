' Three click handlers on the walvis form check a clicked first word part (lb8a, lb9a, lb10a)
' against step counters stored as the text of lbTel1 to lbTel9. Each handler walks a fixed ElseIf
' chain of counter-and-value pairs. The first pair that matches advances that counter by one,
' hides the clicked part, writes a word into one b label and shows it, and updates the goed
' indicators. The counters are the only state the handlers share, and a step written by one
' handler is often the step another handler waits for. An exercise therefore moves forward only
' when its parts are clicked in that order: lbTel3 goes from "4" to "5" in lb9a and from "5" to
' "6" in lb8a. A click that matches no pair shows fout1a and foutx and changes no counter.
Option Explicit On

Imports System.Data.OleDb
Imports System.Media
Imports WMPLib
Imports System.Data.SqlServerCe

Partial Public Class walvis
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
#End Region

    ''' <summary>
    ''' Handles the word part lb8a. The branches act as a table keyed on counter and value. The
    ''' first counter in the order lbTel1, lbTel2 ... lbTel9 whose text matches wins, so if two
    ''' exercises both sit on a matching step only the earlier one advances. lbTel8 has no branch
    ''' here, so lb8a is never accepted for that exercise.
    ''' </summary>
    Private Sub lb8a_Click(sender As Object, e As EventArgs) Handles lb8a.Click
        ' Each branch writes back the next step as a literal, e.g. "2" becomes "3". The old value
        ' then no longer matches, so the same branch cannot fire twice in a row for one exercise.
        If lbTel1.Text = "2" Then
            ' The test above is a plain string equality, not a numeric one. A counter holding "02"
            ' or " 2" would match no branch, so step values must be stored exactly as these
            ' literals, with no padding or leading zeros.
            lbTel1.Text = "3"
            ' Hiding the clicked part stops it from receiving further clicks, because hidden
            ' Windows Forms controls get no mouse events.
            lb8a.Visible = False
            ' The text is set on every hit because one b label serves several exercises. lb5b, for
            ' instance, receives "baar", "kaas" or "tuig" depending on which counter matched.
            lb2b.Visible = True
            lb2b.Text = "rol"
            ' After every hit exactly one of goed1a and goed2a is visible. goed1a goes with the
            ' odd-numbered b labels (lb1b, lb3b, lb5b, lb7b, lb9b) and goed2a with lb2b, lb4b,
            ' lb6b, lb8b and lb10b. Here lb2b is revealed, so goed2a is shown and goed1a is
            ' hidden; every branch in all three handlers keeps this pairing.
            goed2a.Visible = True
            goed1a.Visible = False
            ' goedx is made visible on every accepted click in all three handlers. A hit does not
            ' touch fout1a or foutx, so they keep whatever visibility they already had.
            goedx.Visible = True

        ElseIf lbTel1.Text = "30" Then
            ' This step is reached from lb10a, whose lbTel1 branch for "29" writes "30". For this
            ' counter the parts therefore go lb10a, then lb8a, and the counter runs 29, 30, 31.
            lbTel1.Text = "31"
            lb8a.Visible = False
            ' No handler here reveals the b label carrying its own number. lb8a never shows lb8b,
            ' lb9a never shows lb9b, and lb10a never shows lb10b, so lb10b is filled only from
            ' this handler ("tien" here, "bal" for lbTel3).
            lb10b.Visible = True
            lb10b.Text = "tien"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "6" Then
            ' lb8a has only this one step for lbTel2. That exercise's other steps, "3" and "23",
            ' belong to lb9a, and "9", "14" and "29" belong to lb10a.
            lbTel2.Text = "7"
            lb8a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "lijn"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel3.Text = "5" Then
            ' Worked chain: lb9a moves lbTel3 from "4" to "5", then this branch takes it to "6"
            ' and writes "baar" into lb5b. lb5b is odd-numbered, so goed1a is shown instead of
            ' goed2a.
            lbTel3.Text = "6"
            lb8a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "baar"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel3.Text = "20" Then
            ' lbTel3 has three steps in this handler ("5", "20" and "23"). Their order in the
            ' chain makes no difference for this counter, because its text can equal only one of
            ' them at a time.
            lbTel3.Text = "21"
            lb8a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "bal"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            lb8a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "paar"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "15" Then
            ' This step is reached after lb10a moves lbTel4 from "14" to "15". The result "16"
            ' matches no lbTel4 branch in any of the three handlers, so a later click on lb8a,
            ' lb9a or lb10a only hits if another counter matches.
            lbTel4.Text = "16"
            lb8a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "kaas"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            lb8a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "zak"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            lb8a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "stoel"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True


        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            lb8a.Visible = False
            lb4b.Visible = True
            ' The same word "stoel" goes into lb2b for lbTel5 step "12". What tells these two
            ' exercises apart on screen is which b label is filled, not the word.
            lb4b.Text = "stoel"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            lb8a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "tuig"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "28"
            lb8a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "perk"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel7.Text = "12" Then
            ' This is the only lbTel7 step in lb8a. That exercise's other steps are split between
            ' lb9a ("2", "17", "27") and lb10a ("7", "14", "22").
            lbTel7.Text = "13"
            lb8a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "streek"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel9.Text = "3" Then
            lbTel9.Text = "4"
            lb8a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "broek"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel9.Text = "11" Then
            ' The written "12" is the value lb10a's lbTel9 branch accepts next, where lb2b
            ' receives "sport". For this exercise lb8a is followed by lb10a.
            lbTel9.Text = "12"
            lb8a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "stift"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel9.Text = "27" Then
            ' This step is reached from lb10a, whose lbTel9 branch for "26" writes "27". Together
            ' with the branch above, lb10a and lb8a alternate for lbTel9 around steps 11 to 13 and
            ' 26 to 28.
            lbTel9.Text = "28"
            lb8a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "markt"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        Else
            ' A miss changes no counter and does not hide lb8a, so the same part can be clicked
            ' again. The miss branch hides nothing, so goed labels shown by an earlier hit stay
            ' visible next to fout1a.
            fout1a.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Handles lb9a with the same first-match order. Every counter from lbTel1 to lbTel9 has at
    ''' least one branch here.
    ''' </summary>
    Private Sub lb9a_Click(sender As Object, e As EventArgs) Handles lb9a.Click
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb9a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "dier"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            lb9a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "deur"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            lb9a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "dijk"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            lb9a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "tuig"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            ' The written "5" is the value lb8a's lbTel3 branch waits for, so this exercise
            ' continues with lb8a, which fills lb5b with "baar".
            lbTel3.Text = "5"
            lb9a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "rood"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            lb9a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "hoek"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            lb9a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "zak"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "18" Then
            ' lb8b is even-numbered, so this branch shows goed2a. lb8b is filled only from lb9a
            ' and lb10a, never from lb8a.
            lbTel4.Text = "19"
            lb9a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "zaak"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "26" Then
            ' lbTel4 has three steps in lb9a ("6", "18" and "26"). None of their results ("7",
            ' "19", "27") is a step value in any of the three handlers.
            lbTel4.Text = "27"
            lb9a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "bad"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lb9a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "kruk"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            lb9a.Visible = False
            lb6b.Visible = True
            ' lb9a also writes "feest" into lb6b for lbTel9 step "6". The label text alone
            ' therefore does not show which exercise filled it.
            lb6b.Text = "feest"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            lb9a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "maand"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            lb9a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "baar"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            lb9a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "doos"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "3"
            lb9a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "gids"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            lb9a.Visible = False
            lb7b.Visible = True
            ' lbTel7 steps "17" and "27" both fill lb7b. The second overwrites the word "groen"
            ' with "zwart", so the label only ever shows the latest step.
            lb7b.Text = "groen"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel7.Text = "27" Then
            lbTel7.Text = "28"
            lb9a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "zwart"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel8.Text = "7" Then
            ' This step is reached from lb10a, which moves lbTel8 from "6" to "7". For this
            ' counter the parts go lb10a, then lb9a, and the result "8" matches nothing further
            ' here.
            lbTel8.Text = "8"
            lb9a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "droog"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel8.Text = "12" Then
            ' lbTel8 has steps only in lb9a and lb10a: "6", "7", "12", "18", "22" and "27". With
            ' none in lb8a, an lb8a click never advances this exercise.
            lbTel8.Text = "13"
            lb9a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "schoen"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel8.Text = "22" Then
            lbTel8.Text = "23"
            lb9a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "bord"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel9.Text = "6" Then
            lbTel9.Text = "7"
            lb9a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "feest"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel9.Text = "17" Then
            lbTel9.Text = "18"
            lb9a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "arm"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel9.Text = "21" Then
            ' lb1b is odd-numbered, so goed1a is shown. lb1b is filled by exactly one lbTel9 step
            ' in each handler ("stift", "spoor", "plank").
            lbTel9.Text = "22"
            lb9a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "spoor"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        Else
            ' The miss handling is the same as in lb8a: fout1a and foutx are shown, no counter
            ' moves, and lb9a stays visible and clickable.
            fout1a.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Handles lb10a under the same rules as the other two handlers. Across all three handlers no
    ''' counter value appears twice for the same lbTel label, so at most one of lb8a, lb9a and lb10a
    ''' is accepted at any one step.
    ''' </summary>
    Private Sub lb10a_Click(sender As Object, e As EventArgs) Handles lb10a.Click
        ' Example: lb8a moves lbTel1 from "2" to "3", which makes lb10a the accepted part at this
        ' step. It then moves the counter to "4" and fills lb3b with "bel".
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lb10a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "bel"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb10a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "lief"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "29" Then
            ' The written "30" is the value lb8a's lbTel1 branch waits for, where lb10b receives
            ' "tien". So lbTel1 runs 29, 30, 31 through lb10a and then lb8a.
            lbTel1.Text = "30"
            lb10a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "ziek"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "9" Then
            ' lb9b is odd-numbered, so goed1a is shown. lb9b is filled only here, by lbTel1 "29"
            ' and lbTel2 "9" and "29".
            lbTel2.Text = "10"
            lb10a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "saus"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            lb10a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "heid"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            lb10a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "beer"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb10a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "raam"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            lb10a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "zoen"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            lb10a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "mes"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "14" Then
            ' The written "15" hands the exercise to lb8a, whose lbTel4 branch for "15" fills lb5b
            ' with "kaas".
            lbTel4.Text = "15"
            lb10a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "vol"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "24" Then
            ' All three lbTel4 steps in this handler write lb4b ("mes", "vol", "deur"). Each one
            ' overwrites the word left by the earlier step.
            lbTel4.Text = "25"
            lb10a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "deur"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            lb10a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "kraan"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            lb10a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "jong"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel5.Text = "28" Then
            ' lbTel5 steps "18" and "28" both fill lb8b and show goed2a, because lb8b is
            ' even-numbered.
            lbTel5.Text = "29"
            lb10a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "scherm"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            lb10a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "loos"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            lb10a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "komst"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "8"
            lb10a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "lamp"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            lb10a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "pomp"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "23"
            lb10a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "muts"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel8.Text = "6" Then
            ' The written "7" is the value lb9a's lbTel8 branch waits for, where lb7b receives
            ' "droog".
            lbTel8.Text = "7"
            lb10a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "punt"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel8.Text = "18" Then
            lbTel8.Text = "19"
            lb10a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "spriet"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel8.Text = "27" Then
            lbTel8.Text = "28"
            lb10a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "kaart"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel9.Text = "1" Then
            ' "1" is the lowest step value any handler here tests for. For lbTel9, this part is
            ' accepted before lb8a and lb9a are.
            lbTel9.Text = "2"
            lb10a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "plank"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel9.Text = "12" Then
            ' This step is reached after lb8a moves lbTel9 from "11" to "12".
            lbTel9.Text = "13"
            lb10a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "sport"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel9.Text = "26" Then
            ' The written "27" hands lbTel9 to lb8a, which fills lb7b with "markt" and moves the
            ' counter to "28".
            lbTel9.Text = "27"
            lb10a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "beurt"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        Else
            ' Same miss handling as the other two handlers: the counters stay as they were and
            ' lb10a remains visible.
            fout1a.Visible = True
            foutx.Visible = True

        End If

    End Sub

End Class
