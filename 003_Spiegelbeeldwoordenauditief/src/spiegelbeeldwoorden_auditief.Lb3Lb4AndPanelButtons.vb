' Checks clicks on the two answer labels lb3 and lb4, and shows or hides the form's side panels
' and buttons. Five labels, lbTel1 to lbTel5, hold the shared state as text. A click on lb3 or lb4
' finds the first counter whose value that handler lists and moves it to a set next value. It also
' writes a word into one of lb1a to lb4a and shows the goed markers. If no counter matches, the
' fout markers appear and the clicked label is coloured. btSluit_Click checks the two name fields
' and resets the counters, and the other handlers switch the author, info and web panels and the
' aan/uit button pairs.
Imports System.Data.SqlServerCe
Partial Public Class spiegelbeeldwoorden_auditief
    Inherits System.Windows.Forms.Form


    'linkermove
    Private Sub lb3_Click(sender As System.Object, e As System.EventArgs) Handles lb3.Click

        ' Only the first matching branch runs. lbTel1's values are tested first, then lbTel2's,
        ' and so on down to lbTel5's, so a match in an earlier counter hides any match in a later
        ' one. For example, with lbTel1 at 4 and lbTel2 at 11, only lbTel1 moves. The last digit
        ' of the matched value picks the word label: 1 fills lb1a, 2 lb2a, 3 lb3a and 4 lb4a. A
        ' value ending in 4 moves on to the next ten, ending in 1.
        If lbTel1.Text = "4" Then
            ' 4 counts as step 4 before the first ten, so it becomes 11 rather than 5. The same
            ' rule turns 44 into 51 and 94 into 101 below.
            lbTel1.Text = "11"
            lb4a.Text = "lip"
            goed3.Visible = True
            ' goedx appears with every right answer, together with one marker chosen by the last
            ' digit of the matched value: 1 and 3 show goed1, 2 shows goed2 and 4 shows goed3.
            goedx.Visible = True

        ElseIf lbTel1.Text = "21" Then
            ' 21 becomes 22 here. lb4_Click then moves 22 to 23, and no lbTel1 branch in either
            ' handler lists 23.
            lbTel1.Text = "22"
            lb1a.Text = "som"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            lb1a.Text = "kip"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            lb1a.Text = "lam"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            lb1a.Text = "tal"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            lb1a.Text = "sul"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb2a.Text = "nek"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            lb2a.Text = "rot"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "51"
            lb4a.Text = "met"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "94" Then
            ' 94 becomes 101. Neither lb3_Click nor lb4_Click lists 101 for any counter, so from
            ' here a click only moves a later counter or reaches the Else branch.
            lbTel1.Text = "101"
            lb4a.Text = "kir"
            goed3.Visible = True
            goedx.Visible = True

            '________________________lbTel2

        ElseIf lbTel2.Text = "11" Then
            ' lbTel2's values are tested only when lbTel1 holds none of the values listed above.
            lbTel2.Text = "12"
            lb1a.Text = "paar"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            lb1a.Text = "riek"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            lb1a.Text = "rook"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            lb1a.Text = "kool"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            lb2a.Text = "pool"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            lb2a.Text = "maar"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            lb2a.Text = "leek"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            lb3a.Text = "leem"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "41"
            lb4a.Text = "noot"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "81"
            lb4a.Text = "loop"
            goed3.Visible = True
            goedx.Visible = True

            '_________________________lbTel3

        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            lb1a.Text = "teug"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            lb1a.Text = "guit"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            lb1a.Text = "moer"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "81" Then
            ' At 81 a click on lb3 counts as wrong. The fout markers show, lb3 is coloured and
            ' lbTel3 stays at 81. Only lb4_Click, which moves 81 to 82, can advance it from here.
            ' The 74 branch further down leads into this state.
            fout1.Visible = True
            foutx.Visible = True
            lb3.BackColor = Color.LightSkyBlue

        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            lb2a.Text = "nijl"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            lb2a.Text = "keur"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            lb2a.Text = "loep"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "93"
            lb2a.Text = "geut"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "31"
            lb4a.Text = "loep"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "41"
            lb4a.Text = "lijm"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "81"
            lb4a.Text = "roel"
            goed3.Visible = True
            goedx.Visible = True

            '________________________lbTel4

        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            lb1a.Text = "leem"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            lb1a.Text = "rook"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "92"
            lb1a.Text = "riek"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            lb2a.Text = "tal"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            lb2a.Text = "keur"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            lb2a.Text = "sul"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "31"
            lb4a.Text = "loep"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "51"
            lb4a.Text = "noot"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "71"
            lb4a.Text = "kir"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "91"
            lb4a.Text = "nijl"
            goed3.Visible = True
            goedx.Visible = True

            '____________________lbTel5

        ElseIf lbTel5.Text = "1" Then
            ' lbTel5 is tested last, so its branches run only when lbTel1 to lbTel4 all hold
            ' values not listed in this handler.
            lbTel5.Text = "2"
            lb1a.Text = "guit"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            lb1a.Text = "lijm"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            lb1a.Text = "met"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "52"
            lb1a.Text = "maar"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "71" Then
            lbTel5.Text = "72"
            lb1a.Text = "som"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            lb2a.Text = "kip"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "41"
            lb4a.Text = "loop"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "64" Then
            lbTel5.Text = "71"
            lb4a.Text = "moer"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "84" Then
            lbTel5.Text = "91"
            lb4a.Text = "leek"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "94" Then
            lbTel5.Text = "101"
            lb4a.Text = "geut"
            goed3.Visible = True
            goedx.Visible = True


        Else
            ' Reached when no counter holds a listed value, including the 1+ and 0 that
            ' btSluit_Click writes. No counter changes, and lb3 keeps the LightSkyBlue colour,
            ' since neither answer handler sets it back.
            fout1.Visible = True
            foutx.Visible = True
            lb3.BackColor = Color.LightSkyBlue

        End If
    End Sub

    ''' <summary>
    ''' Works like lb3_Click but with its own table of values. It uses the same first-match order
    ''' over lbTel1 to lbTel5 and the same last-digit rule for the word label and markers, while its
    ''' Else branch colours lb4. The two tables hand states back and forth: lbTel1 at 3 moves to 4
    ''' here, and lb3_Click then moves 4 to 11.
    ''' </summary>
    Private Sub lb4_Click(sender As System.Object, e As System.EventArgs) Handles lb4.Click

        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lb3a.Text = "pil"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            lb1a.Text = "ken"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            lb1a.Text = "tor"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            lb2a.Text = "mos"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            lb2a.Text = "pik"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            lb2a.Text = "mal"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            lb2a.Text = "lat"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            lb2a.Text = "lus"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "43" Then
            ' 43 becomes 44, which lb3_Click then moves to 51, so the answer for the next step is
            ' on lb3.
            lbTel1.Text = "44"
            lb3a.Text = "tem"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            lb3a.Text = "rik"
            goed1.Visible = True
            goedx.Visible = True


            '_________________________lbTel2

        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            lb1a.Text = "loop"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            lb1a.Text = "geel"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            lb1a.Text = "raam"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            lb1a.Text = "keel"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            lb2a.Text = "raap"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            lb2a.Text = "kier"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            lb2a.Text = "koor"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            lb2a.Text = "look"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            lb3a.Text = "toon"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            lb3a.Text = "pool"
            goed1.Visible = True
            goedx.Visible = True

            '_________________________lbTel3

        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lb1a.Text = "lijn"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            lb1a.Text = "reuk"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "81" Then
            ' The right move for lbTel3 at 81 is here, while lb3_Click treats the same value as a
            ' wrong answer.
            lbTel3.Text = "82"
            lb1a.Text = "poel"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            lb1a.Text = "teug"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            lb2a.Text = "geut"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            lb2a.Text = "tuig"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            lb2a.Text = "roem"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            lb3a.Text = "poel"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            lb3a.Text = "mijl"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            lb3a.Text = "loer"
            goed1.Visible = True
            goedx.Visible = True

            '________________________lbTel4

        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            lb1a.Text = "lat"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            lb1a.Text = "reuk"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            lb1a.Text = "lus"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            lb2a.Text = "koor"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "93"
            lb2a.Text = "kier"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            lb3a.Text = "geel"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            lb3a.Text = "poel"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            lb3a.Text = "toon"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            lb3a.Text = "rik"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            lb3a.Text = "lijn"
            goed1.Visible = True
            goedx.Visible = True

            '____________________lbTel5

        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            lb1a.Text = "pik"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lb2a.Text = "tuig"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            lb2a.Text = "mijl"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            lb2a.Text = "tem"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "52" Then
            lbTel5.Text = "53"
            lb2a.Text = "raam"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "72" Then
            lbTel5.Text = "73"
            lb2a.Text = "mos"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            lb3a.Text = "pool"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            lb3a.Text = "roem"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84"
            lb3a.Text = "keel"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "93" Then
            lbTel5.Text = "94"
            lb3a.Text = "teug"
            goed1.Visible = True
            goedx.Visible = True


        Else
            ' Same failure path as in lb3_Click, except that lb4 is the label coloured.
            fout1.Visible = True
            foutx.Visible = True
            lb4.BackColor = Color.LightSkyBlue

        End If

    End Sub

    ''' <summary>
    ''' Opens the author view (btSluiten, infopanel, auteurspanel) only while naampanel or Panel1 is
    ''' visible, and both branches do the same thing. When neither panel is visible the click does
    ''' nothing, which is the case once btSluit_Click has accepted a name and hidden both.
    ''' </summary>
    Private Sub mnAuteur_Click(sender As System.Object, e As System.EventArgs) Handles mnAuteur.Click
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

    Private Sub btSluiten_Click(sender As System.Object, e As System.EventArgs) Handles btSluiten.Click
        ' The test compares strings, not numbers. 1+, 101 and any text starting with a digit from
        ' 1 to 9 pass, and 0 takes the second branch. An empty text matches neither branch, so the
        ' panels stay open.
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

    Private Sub btSluit_Click(sender As System.Object, e As System.EventArgs) Handles btSluit.Click


        ' Accepts only when tbNaam is not empty and is none of a fixed list of rejected words, and
        ' tbFam is not empty. Each word is compared as a whole string, so text with surrounding
        ' spaces matches none of them. And evaluates every comparison rather than stopping at the
        ' first false one.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            'naam lezen en tonen op pagina
            btSluit.Visible = False
            naampanel.Visible = False
            Panel1.Visible = False
            raad0.Text = "klik  op  de  juis-te  wit-te  drie-hoek, " & tbNaam.Text & " !"
            ' The counters restart, with lbTel1 set to 1+ and the others to 0. None of these
            ' values appears in the branches of lb3_Click or lb4_Click, so until a counter is set
            ' to a listed value, every click on lb3 or lb4 takes its Else branch.
            lbTel1.Text = "1+"
            lbTel2.Text = "0"
            lbTel3.Text = "0"
            lbTel4.Text = "0"
            lbTel5.Text = "0"
            ' mnInfo becomes visible only through this accepted-name path.
            mnInfo.Visible = True


            ' lbEv2 gets the same name followed by " !", just as the greeting in raad0 does.
            lbEv2.Text = tbNaam.Text & " !"

        Else
            ' On rejection only the message Raad and its OK button appear. The name panels stay
            ' visible, so both fields can be corrected before btSluit is clicked again.
            btOK.Visible = True
            Raad.Visible = True

        End If

    End Sub

    Private Sub btOK_Click(sender As System.Object, e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        ' After the message closes, focus moves to tbFam only when a name was typed. For example,
        ' if a name was rejected because tbFam was empty, the cursor lands on that field. With an
        ' empty name, focus stays where it was.
        If tbNaam.Text <> "" Then
            tbFam.Focus()

        End If
    End Sub

    ''' <summary>
    ''' The address is read from tbCyrono on every click, so changing that text box changes where
    ''' the next click goes.
    ''' </summary>
    Private Sub mnWebstek_Click(sender As System.Object, e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        '---start opgeven van web adres----
        'webadres is in textbox Cyrono staat >tbCyrono
        Cyrono.Navigate(tbCyrono.Text)
        ' Both the menu item and the webstek control lead here. The stop button and webpanel are
        ' shown right after Navigate is called, and btCyronoStop_Click hides both again.
        btCyronoStop.Visible = True
        webpanel.Visible = True
        '------------------einde opgeven web adres---------------


    End Sub

    Private Sub btRapport_Click(sender As System.Object, e As System.EventArgs) Handles btRapport.Click
        ' Calls ProcessRapport.Start with no arguments and ignores its result. What runs depends
        ' on how that component is set up.
        ProcessRapport.Start()
    End Sub

    Private Sub btAan_Click(sender As System.Object, e As System.EventArgs) Handles btAan.Click
        ' This handler and btUit_Click swap two pairs, btAan/btUit and aan/uit, so each pair shows
        ' one member after either click. Clicking btAan shows btUit and uit.
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(sender As System.Object, e As System.EventArgs) Handles btUit.Click
        ' The reverse of btAan_Click, which brings back btAan and aan.
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    Private Sub btCyronoStop_Click(sender As System.Object, e As System.EventArgs) Handles btCyronoStop.Click
        ' Only the visibility of this button and webpanel changes here. Cyrono itself is not
        ' called.
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

End Class
