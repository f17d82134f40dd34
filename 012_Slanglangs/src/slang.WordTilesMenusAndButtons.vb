' Runs a word game in which the player clicks tiles whose words use the same letters, along with
' the menus, name entry, info panel and web panel around it. Six counter labels, lbTel1 to lbTel6,
' hold the game state. A menu handler or the accepted name sets one of them to "1+", and on the
' next Timer100 tick the board is reset, that exercise's words are loaded, and "1+" becomes "1",
' so the reset runs only once. Tile handlers never score directly: they show goedx or foutx, and
' Timer100 then plays the sound, updates the scores, hides the flag and starts the waiting timer.
' In the step exercise, lbTel3 also counts the steps, so a tile's step branch fires only when the
' counter holds that branch's exact step text.
Imports System.Data.SqlServerCe

Partial Public Class slang
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every tile handler follows the same order: the used-tile guard, then the exact step texts,
    ''' then the row words, then the wrong answer.
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb5.Click
        ' lbTel6.Text is compared with the number 0, so it is converted to a number and must hold
        ' numeric text. VB's And always evaluates both sides.
        If lbTel6.Text <> 0 And lb5.Text = "" Then
            ' In exercise 6 an emptied tile shows this message and exits before goedx or foutx is
            ' set, so nothing is scored. While lbTel6 is "0" the guard is off, and a repeated
            ' click is judged like any other click.
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If
        ' Step branches come first and advance lbTel3 by one. Step n writes answer label lbNa2 for
        ' n up to 15, and lb(n-15)a2 from 16 on. Each label therefore serves two rounds: step "3"
        ' writes lb3a2 and step "18" overwrites it. A tile that matches both a step and a row word
        ' counts only for the step.
        If lbTel3.Text = "17" Then
            ' Worked example: after this branch the counter reads "18", so the next match is lb8's
            ' step "18" branch, which writes "kerst" into lb3a2 over the "slaapt" that step "3"
            ' put there.
            lbTel3.Text = "18"
            lb2a2.Text = "smart"
            ' Emptying the tile is what the guard above tests, so the tile cannot be used twice.
            lb5.Text = ""
            ' Every correct answer shows one of goed1a and goed2a, hides the other and always
            ' shows goedx. Which one appears is fixed per branch, not alternated.
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb2x.Text = "stap" Then
            ' Row branches test the row's word label, not this tile's own text. With lb2x holding
            ' "stap", this tile fills the row's first slot, lb2x1, with "past", and lb13 fills the
            ' second slot, lb2x2, with "spat".
            lb2x1.Text = "past"
            lb5.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb8x.Text = "stram" Then
            lb8x1.Text = "trams"
            lb5.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' A wrong click only shows fout1a and raises foutx, so the tile keeps its text and can
            ' be tried again. Timer100 counts the error on its next tick.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel6.Text <> 0 And lb6.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If
        ' Step "1" is the first step lbTel3 can match, because starting the step exercise turns
        ' "1+" into "1" in Timer100.
        If lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            lb1a2.Text = "slang"
            lb6.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            ' Step "25" writes lb10a2, which is the same label step "10" used.
            lb10a2.Text = "strook"
            lb6.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb7x.Text = "klas" Then
            ' Rows are tried in a fixed order. If lb7x read "klas" and lb5x read "slang" at once,
            ' only lb7x1 would be filled and lb5x1 would stay as it was.
            lb7x1.Text = "slak"
            lb6.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb5x.Text = "slang" Then
            lb5x1.Text = "glans"
            lb6.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel6.Text <> 0 And lb7.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If

        ' The tile for step "9" is lb7, not lb9. Tile numbers and step numbers are unrelated, so
        ' the order of play exists only in these step branches.
        If lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            lb9a2.Text = "stroop"
            lb7.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            lb13a2.Text = "angst"
            lb7.Text = ""
            ' This step shows goed2a instead of goed1a, so Timer100 shows raad2 rather than raad1
            ' while it waits.
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb3x.Text = "stok" Then
            lb3x1.Text = "kost"
            lb7.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb4x.Text = "trots" Then
            lb4x1.Text = "stort"
            lb7.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel6.Text <> 0 And lb8.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If

        If lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            lb13a2.Text = "frats"
            lb8.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            lb3a2.Text = "kerst"
            lb8.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb7x.Text = "sleet" Then
            ' Each row has two answer slots, x1 and x2, and the branch decides which one is
            ' written, not the tile. lb6 writes lb7x1 when lb7x reads "klas", and this tile writes
            ' lb7x2 when lb7x reads "sleet".
            lb7x2.Text = "steel"
            lb8.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel6.Text <> 0 And lb9.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If
        If lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            lb5a2.Text = "klemt"
            lb9.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16-" Then
            ' The counter becomes "17", which is the step text that lb5's first branch waits for.
            lbTel3.Text = "17"
            lb1a2.Text = "storm"
            lb9.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb6x.Text = "kort" Then
            lb6x2.Text = "krot"
            lb9.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb3x.Text = "strek" Then
            ' lb3x is tested by several tiles. For "stok", lb7 fills lb3x1 and lb16 fills lb3x2;
            ' for "strek", this tile fills lb3x2.
            lb3x2.Text = "kerst"
            lb9.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lbTel6.Text <> 0 And lb10.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If
        If lbTel3.Text = "11" Then
            ' Worked chain: step "11" moves the counter to "12", which hands the next step to
            ' lb14, which then moves it to "13" for lb8.
            lbTel3.Text = "12"
            lb11a2.Text = "stoort"
            lb10.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            lb14a2.Text = "sproet"
            lb10.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb4x.Text = "grot" Then
            lb4x2.Text = "gort"
            lb10.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb1x.Text = "ronkt" Then
            ' After exercise 6 loads, lb1x reads "part", so this "ronkt" branch and lb15's "ronkt"
            ' branch do not fire there.
            lb1x1.Text = "tronk"
            lb10.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb11.Click
        If lbTel6.Text <> 0 And lb11.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If
        If lbTel3.Text = "14" Then
            ' Step "14" leads to step "15" on lb12, the last step whose answer label carries the
            ' step's own number.
            lbTel3.Text = "15"
            lb14a2.Text = "sport"
            lb11.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            lb7a2.Text = "knort"
            lb11.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb1x.Text = "part" Then
            lb1x1.Text = "trap"
            lb11.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb8x.Text = "stram" Then
            ' lb5 also tests lb8x for "stram": lb5 writes lb8x1 with "trams" and this tile writes
            ' lb8x2 with "smart". The two tiles therefore fill the two slots of one row.
            lb8x2.Text = "smart"
            lb11.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb12.Click
        If lbTel6.Text <> 0 And lb12.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If
        If lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            lb15a2.Text = "sterk"
            lb12.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            ' The counter moves to "31", and no step branch in this file matches "31". After that,
            ' these tiles are judged only by the row words.
            lbTel3.Text = "31"
            lb15a2.Text = "proost"
            lb12.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb5x.Text = "slip" Then
            ' lb5x is tested for two words. For "slip", this tile fills lb5x2 with "pils"; for
            ' "slang", lb6 fills lb5x1 and lb14 fills lb5x2.
            lb5x2.Text = "pils"
            lb12.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb6x.Text = "kroost" Then
            lb6x2.Text = "koorts"
            lb12.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb13.Click
        If lbTel6.Text <> 0 And lb13.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If
        If lbTel3.Text = "2" Then
            ' Step "2" follows lb6's step "1" and leads to lb16's step "3".
            lbTel3.Text = "3"
            lb2a2.Text = "morst"
            lb13.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            lb12a2.Text = "krast"
            lb13.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb2x.Text = "stap" Then
            lb2x2.Text = "spat"
            lb13.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb2x.Text = "sprot" Then
            lb2x2.Text = "strop"
            lb13.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb14.Click
        If lbTel6.Text <> 0 And lb14.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If
        ' This tile has only one step branch and one row branch, so it counts as right only at
        ' step "12" or while lb5x reads "slang".
        If lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            lb12a2.Text = "strijk"
            lb14.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb5x.Text = "slang" Then
            lb5x2.Text = "langs"
            lb14.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb15.Click
        If lbTel6.Text <> 0 And lb15.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If

        If lbTel3.Text = "8" Then
            ' Worked example: step "8" writes "kermt" into lb8a2, and step "23" later replaces it
            ' with "stort".
            lbTel3.Text = "9"
            lb8a2.Text = "kermt"
            lb15.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            lb8a2.Text = "stort"
            lb15.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb1x.Text = "part" Then
            ' With exercise 6 loaded, lb1x reads "part" and this tile holds "prat", so a click
            ' writes "prat" into lb1x2. lb11, which holds "trap", fills lb1x1.
            lb1x2.Text = "prat"
            lb15.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb1x.Text = "ronkt" Then
            lb1x2.Text = "knort"
            lb15.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb16.Click
        If lbTel6.Text <> 0 And lb16.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
            Exit Sub
        End If
        If lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            lb3a2.Text = "slaapt"
            lb16.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            ' Step "20" writes lb5a2 (20 minus 15), replacing "klemt" from step "5".
            lbTel3.Text = "21"
            lb5a2.Text = "grenst"
            lb16.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb3x.Text = "stok" Then
            lb3x2.Text = "kots"
            lb16.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb4x.Text = "trots" Then
            lb4x2.Text = "strot"
            lb16.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Both branches open the same panels. With neither the name panel nor Panel1 visible, the
    ''' click does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If

    End Sub

    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        ' This is a string comparison, so "1+", set after the name is accepted, passes it. Any
        ' text other than "0" that sorts below "1", such as an empty text, leaves the panels open.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        ElseIf lbTel1.Text = "0" Then
            btSluiten.Visible = False
            infopanel.Visible = False
            auteurspanel.Visible = False
        End If
    End Sub

    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Matches are exact, so only the spellings listed here are refused and other
        ' capitalisations pass. The first name must be non-empty and the surname must be non-empty
        ' too.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" _
        And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" _
        And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" _
        And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" _
        And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" _
        And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            ' Accepting the name hides the name panel and Panel1 and shows the info menu. The "1+"
            ' set below then starts exercise 1 on the next Timer100 tick.
            raad0.Text = "Woorden met dezelfde letters.   Klik op de juiste, " & tbNaam.Text & "."
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = False
            ' "1+" lets the string test in btSluiten_Click_1 close the info panels from now on.
            lbTel1.Text = "1+"
            mnInfo.Visible = True
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' The message and button stay up until btOK_Click_1 hides them.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    Private Sub btOK_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' Focus moves to the surname box only when a first name was given.
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub

    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        ' This does the same as webstek_Click_1. Both load whatever address tbCyrono holds.
        Cyrono.Navigate(tbCyrono.Text)
        ' The stop button and the web panel appear together. btCyronoStop_Click_1 only hides them
        ' again and makes no call on the browser.
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub webstek_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub btCyronoStop_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub


    ''' <summary>
    ''' The two buttons swap, so only one shows at a time, and the aan and uit indicators follow
    ''' them.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        ' Clicking btAan hides the aan indicator, and Timer100 plays feedback sounds only while
        ' aan is visible, so this turns the sounds off.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        ' Showing aan again turns the feedback sounds back on from the next answer.
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True

    End Sub

    Private Sub mnRapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnRapport.Click
        ' Starts whatever program the ProcessRapport component is configured to run. The call
        ' returns without waiting for that program.
        ProcessRapport.Start()
    End Sub

    Private Sub mn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click
        ' Each mn handler marks one exercise with "1+" and sets the other five counters to "0".
        ' Timer100 does the reset and the loading on its next tick, so nothing on screen changes
        ' in this handler itself.
        lbTel1.Text = "1+"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn2.Click
        lbTel1.Text = "0"
        lbTel2.Text = "1+"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn3.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        ' lbTel3 also serves as the step counter in exercise 3, so "1+" here starts that exercise
        ' and, once Timer100 turns it into "1", arms step "1" on lb6.
        lbTel3.Text = "1+"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn4.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "1+"
        lbTel5.Text = "0"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn5.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "1+"
        lbTel6.Text = "0"
    End Sub

    Private Sub mn6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn6.Click
        lbTel1.Text = "0"
        lbTel2.Text = "0"
        lbTel3.Text = "0"
        lbTel4.Text = "0"
        lbTel5.Text = "0"
        ' While lbTel6 is not "0", the used-tile guard in the tile handlers is active. It stays
        ' active until another mn handler sets lbTel6 back to "0".
        lbTel6.Text = "1+"
    End Sub

    ''' <summary>
    ''' End stops the program at once, and form closing events do not run.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click
        End
    End Sub

    ''' <summary>
    ''' Stops the program in the same way as mnStop_Click.
    ''' </summary>
    Private Sub btStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btStop.Click
        End
    End Sub

    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' Panels are moved back to fixed positions on every tick, so their designer positions do
        ' not hold while the timer runs.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' While the first name is empty, focus is pulled back to tbNaam on every tick.
        If tbNaam.Text = "" Then tbNaam.Focus()

        'BEGIN van een oefening
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Then
            ' This block runs only while some counter holds "1+", and the block below turns that
            ' counter into "1" in the same tick. Example: mn4 sets lbTel4 to "1+"; this block
            ' clears the scores and puzzles, then the lbTel4 branch loads "slot" and sets lbTel4
            ' to "1".
            raad1.Text = "juist, " & tbNaam.Text & " !  doe zo voort."
            raad2.Text = "goed, " & tbNaam.Text & " !  lees de woorden."
            raad0.Visible = True : raad1.Visible = False : raad2.Visible = False : raad3.Visible = False
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : goed1a.Visible = False : goed2a.Visible = False
            fout1.Visible = False : fout1a.Visible = False : klikX.Visible = False : ballon.Visible = False : btOef.Visible = False
            evaluatiepanel.Visible = False : picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False
            lbGoed.Text = "0" : lbFout.Text = "0" : lbTot.Text = "0" : lbOp.Text = "0"
            ' The score fields are zeroed along with their labels, so a new exercise starts
            ' counting from 0.
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            puz1a.Text = "" : puz2a.Text = "" : puz3a.Text = "" : puz4a.Text = "" : puz5a.Text = "" : puz6a.Text = ""
            puz1b.Text = "" : puz2b.Text = "" : puz3b.Text = "" : puz4b.Text = "" : puz5b.Text = "" : puz6b.Text = ""
            puz1c.Text = "" : puz2c.Text = "" : puz3c.Text = "" : puz4c.Text = "" : puz5c.Text = "" : puz6c.Text = ""
            puz5.Text = "" : puz6.Text = ""
            ' Example: after mn3, lbTel3 is "1+", so Panel1 hides and Panel2 shows. After mn1,
            ' lbTel3 and lbTel6 are both "0", so Panel1 shows and Panel2 hides. Panel2a shows only
            ' for exercise 6.
            Panel1.Visible = lbTel3.Text = "0" And lbTel6.Text = "0"
            Panel2.Visible = Not Panel1.Visible
            Panel2a.Visible = lbTel6.Text = "1+"
            For Each c As Control In Panel2.Controls
                ' In Like, * matches any run of characters and # matches one digit. This clears
                ' answer labels such as lb1a1 and lb15a2 but keeps tiles such as lb1 to lb16,
                ' whose names contain no "a".
                If c.Name Like "lb*a#" Then c.Text = ""
            Next
            For Each c As Control In Panel2a.Controls
                ' Every control in Panel2a is emptied, whatever its name.
                c.Text = ""
            Next
        End If

        If lbTel1.Text = "1+" Then
            ' Each branch turns its "1+" into "1" before loading, which keeps the reset block from
            ' running on later ticks. Only the first counter in this order that holds "1+" is
            ' loaded.
            lbTel1.Text = "1"
            puz1x.Text = "langs"
            audio.URL = "C:\Cyrono-cd\Geluiden\langs.mp3"
            puz1.Text = "a" : puz2.Text = "n" : puz3.Text = "s" : puz4.Text = "g" : puz5.Text = "l"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            puz1x.Text = "morst"
            audio.URL = "C:\Cyrono-cd\Geluiden\morst.mp3"
            puz1.Text = "o" : puz2.Text = "t" : puz3.Text = "m" : puz4.Text = "s" : puz5.Text = "r"
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            ' The step exercise loads its start word and all sixteen tile words. The counter now
            ' holds "1", the step that lb6 expects.
            lb1a1.Text = "langs"
            lb1.Text = "stang" : lb2.Text = "sleept" : lb3.Text = "strook" : lb4.Text = "proest"
            lb5.Text = "smart" : lb6.Text = "slang" : lb7.Text = "stroop" : lb8.Text = "frats"
            lb9.Text = "klemt" : lb10.Text = "stoort" : lb11.Text = "sport" : lb12.Text = "sterk"
            lb13.Text = "morst" : lb14.Text = "strijk" : lb15.Text = "kermt" : lb16.Text = "slaapt"
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            puz1x.Text = "slot"
            audio.URL = "C:\Cyrono-cd\Geluiden\slot.mp3"
            puz1.Text = "l" : puz2.Text = "t" : puz3.Text = "o" : puz4.Text = "s"
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            puz1x.Text = "ronkt"
            audio.URL = "C:\Cyrono-cd\Geluiden\ronkt.mp3"
            puz1.Text = "o" : puz2.Text = "k" : puz3.Text = "r" : puz4.Text = "t" : puz5.Text = "n"
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            ' Exercise 6 puts the row word "part" in lb1x, which tiles lb11 ("trap") and lb15
            ' ("prat") match. lbTel3 stays "0", so no step branch fires.
            lb1x.Text = "part"
            lb1.Text = "trog" : lb2.Text = "laks" : lb3.Text = "spil" : lb4.Text = "trok"
            lb5.Text = "past" : lb6.Text = "slak" : lb7.Text = "kost" : lb8.Text = "steel"
            lb9.Text = "krot" : lb10.Text = "gort" : lb11.Text = "trap" : lb12.Text = "pils"
            lb13.Text = "spat" : lb14.Text = "langs" : lb15.Text = "prat" : lb16.Text = "kots"
        End If

        'VERBETERGELUID
        If goedx.Visible = True And aan.Visible = True Then
            ' The sound is chosen before PUNTEN hides goedx and foutx, so these two blocks must
            ' stay in this order. If both flags are up, the right-answer sound is the one played.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        'PUNTEN
        If goedx.Visible = True Then
            ' Hiding the flag makes each click count once, because the next tick finds goedx
            ' hidden and skips scoring. A right answer also hides the fout1a left over from an
            ' earlier wrong click.
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' A wrong answer hides the hint labels and puts this message, with the player's name,
            ' in raad3.
            raad3.Text = "fout, " & tbNaam.Text & ", kijk goed naar de letters."
            raad3.Visible = True
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        'WACHTEN op het volgende woord
        If goed1.Visible = True Or goed2.Visible = True Then
            ' The checks run from goed1 or goed2, to goed3, to goed1a or goed2a. Only the first
            ' visible one decides which hint shows and which timer starts.
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False
            klikX.Visible = True
            Timer2000.Enabled = True
        ElseIf goed3.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            klikX.Visible = True
            Timer4000.Enabled = True
        ElseIf goed1a.Visible = True Or goed2a.Visible = True Then
            ' goed1a and goed2a stay visible after scoring. This branch therefore runs on every
            ' tick, keeping Timer4000 enabled, until something hides them, such as the reset
            ' block.
            raad1.Visible = goed1a.Visible : raad2.Visible = goed2a.Visible : raad3.Visible = False
            ballon.Visible = True
            Timer4000.Enabled = True
        ElseIf btOef.Visible = True Then
            ' With no answer waiting but btOef visible, only klikX is shown and no timer starts.
            klikX.Visible = True
        End If
    End Sub
End Class
