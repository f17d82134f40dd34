' Runs a Windows Forms arithmetic drill for sums that cross ten: a timer counts seconds, one
' button sets up the next exercise, and another shades dots as a hint. The labels lbTel1 to lbTel4
' hold counter text such as "11" or "91", and each value selects one fixed exercise in
' btOef_Click. btOef_Click first resets the controls of whichever exercise kinds have a nonzero
' counter, then hides red dots and fills in the terms for the chosen values. btHulp_Click reads
' the Term1 and Term2 text that btOef_Click wrote, so it only shades anything after an oef2
' exercise has been set up. btHulp_Click's colors and borders stay on screen until btOef_Click
' repaints the dots in its first block.
Imports System.Data.SqlServerCe
Imports System.Runtime.InteropServices

Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    'deze procedure wordt elke seconde uitgevoerd, zie bij 'prog_eigenschappen'
    Private Sub tChrono_Tick(sender As System.Object, e As System.EventArgs) Handles tChrono.Tick

        ' Both tests are always evaluated, because VB's And does not short-circuit. The counter
        ' only advances while lbTel6 is not "0" and Is01 reads exactly "14". On such a tick the
        ' time and seconds labels are made visible.
        If lbTel6.Text <> "0" And Is01.Text = "14" Then
            lbTijd1.Visible = True
            lbSec.Visible = True
            ' The label ends up showing the value after the increment. With Chrono at 4, the tick
            ' leaves 5 both in Chrono and on screen.
            lbTijd1.Text = CStr(Chrono)                         'get the time on the label
            Chrono = Chrono + 1                                 'increment time
            lbTijd1.Text = CStr(Chrono)                         'set the time on the label

        End If


    End Sub

    '____________________compose the next exercise___________________________________________________________
    '_ bij begin van nieuwe oefening:
    '_ geef de oefening weer
    Private Sub btOef_Click(sender As System.Object, e As System.EventArgs) Handles btOef.Click

        ' This is the default prompt. The oef2 and oef3 blocks below overwrite raad0 and raad0b,
        ' so when their counters are nonzero, their wording is what the pupil sees.
        raad0.Text = ("Vul op de plaats van het vraagteken")        '_14_03
        raad0b.Text = "het juiste getal in door op het juiste cijfer te klikken."
        '
        '
        'oef1: weergave klokjes op de rod
        If lbTel1.Text <> 0 Or lbTel2.Text <> 0 Then

            ' This block runs when either rod counter is nonzero. Comparing the label text with
            ' the number 0 makes VB convert that text to a number, so lbTel1 and lbTel2 must hold
            ' numeric text.
            btOef.Visible = False
            KlikX.Visible = False
            goed3a.Visible = False

            ' The question mark marks the term the pupil fills in by clicking a digit.
            lbTerm1.Text = "?"
            raad0.Text = ("Vul op de plaats van het vraagteken")
            raad0b.Text = "het juiste getal in door op het juiste cijfer te klikken."

            ' The operator, stick, split and sum helpers from the previous exercise are hidden, so
            ' only the rod and its dots remain.
            lbPlus1.Visible = False
            lbPlus2.Visible = False
            lbPlus3.Visible = False
            lbPlus4.Visible = False
            lbIs.Visible = False

            lijn0.Visible = False
            stok2.Visible = False
            lbTerm2.Visible = False
            lbTot10.Visible = False

            Panel1c1.Visible = False
            Panel1c2.Visible = False
            lbSpl.Visible = False
            lbBij10.Visible = False

            ' The tens, units and sum labels are cleared, so no answer from the previous exercise
            ' is left visible.
            lbTiental.Text = ""
            lbEenh0.Text = ""
            lbSomE.Text = ""

            raam5.Visible = False
            raam6.Visible = False
            raam7.Visible = False
            raam8.Visible = False

            lbStok1.Visible = False
            lbStok2.Visible = False
            lbStok3.Visible = False
            lbStok4.Visible = False

            RaamPlus1.Visible = False
            RaamPlus2.Visible = False
            RaamPlus3.Visible = False
            RaamPlus4.Visible = False
            RaamPlus5.Visible = False
            RaamPlus6.Visible = False
            RaamPlus7.Visible = False
            RaamPlus8.Visible = False
            '
            RaamSom1.Visible = False
            RaamSom2.Visible = False
            RaamSom3.Visible = False
            RaamSom4.Visible = False
            '
            Rood1.Visible = True                        '_maak alle rode stippen zichtbaar_____
            Rood2.Visible = True
            Rood3.Visible = True
            Rood4.Visible = True
            Rood5.Visible = True
            Rood6.Visible = True
            Rood7.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            '__________________________________________________________________________
            Rood1.BackColor = Color.Red                 '__teken alle rode stippen____
            Rood2.BackColor = Color.Red
            Rood3.BackColor = Color.Red
            Rood4.BackColor = Color.Red
            Rood5.BackColor = Color.Red
            Rood6.BackColor = Color.Red
            Rood7.BackColor = Color.Red
            Rood8.BackColor = Color.Red
            Rood9.BackColor = Color.Red
            Rood10.BackColor = Color.Red
            '__________________________________________________________________________
            Geel1.BackColor = Color.SandyBrown          '__teken alle gele stippen_____
            Geel2.BackColor = Color.SandyBrown
            Geel3.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            Geel5.BackColor = Color.SandyBrown
            Geel6.BackColor = Color.SandyBrown
            Geel7.BackColor = Color.SandyBrown
            Geel8.BackColor = Color.SandyBrown
            Geel9.BackColor = Color.SandyBrown
            Geel10.BackColor = Color.SandyBrown

            Geel1.BorderStyle = BorderStyle.None       '_maak borderstyle "none" (2-staps instr)
            Geel2.BorderStyle = BorderStyle.None
            Geel3.BorderStyle = BorderStyle.None
            Geel4.BorderStyle = BorderStyle.None
            Geel5.BorderStyle = BorderStyle.None
            Geel6.BorderStyle = BorderStyle.None
            Geel7.BorderStyle = BorderStyle.None
            Geel8.BorderStyle = BorderStyle.None
            Geel9.BorderStyle = BorderStyle.None
            Geel10.BorderStyle = BorderStyle.None

            Geel1.Visible = False                      '_maak gele stippen onzichtbaar____
            Geel2.Visible = False
            Geel3.Visible = False
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

            '__________________________________________________________________________

        End If
        '
        'oef2: geef resp. term (Bij10, eenheden) weer, met achterliggende logica: eerst aanvullen tot 10 etc
        If lbTel3.Text <> "0" Then

            ' The oef2 block runs whenever lbTel3 is not "0".
            btOef.Visible = False
            KlikX.Visible = False
            goed3a.Visible = False
            btHulp.Visible = False

            ' Tot10 gets the question mark, because the pupil first answers how much completes the
            ' first term to ten. The tens, units, split, add and sum fields start blank.
            Tot10.Text = "?"
            Tiental.Text = ""
            Eenh0.Text = ""
            Spl.Text = ""
            Bij10.Text = ""
            SomT.Text = ""
            SomE.Text = ""

            raad0.Text = ("Vul in op de plaats van het vraagteken.")
            raad0b.Text = "Hoeveel doe je eerst bij ?"

            ' The plus and sum windows from an earlier step are hidden, so the new exercise starts
            ' without them.
            RaamPlus1.Visible = False
            RaamPlus2.Visible = False
            RaamPlus3.Visible = False
            RaamPlus4.Visible = False
            RaamPlus5.Visible = False
            RaamPlus6.Visible = False
            RaamPlus7.Visible = False
            RaamPlus8.Visible = False
            '
            RaamSom1.Visible = False
            RaamSom2.Visible = False
            RaamSom3.Visible = False
            RaamSom4.Visible = False

        End If
        '
        'oef3: plaatswissel termen en som
        If lbTel4.Text <> "0" Then

            ' The oef3 block runs whenever lbTel4 is not "0". It asks whether the terms should
            ' swap places, so KlikX is shown here, unlike in the other two blocks.
            btOef.Visible = False
            KlikX.Visible = True
            goed3b.Visible = False

            ' lTot10 gets the question mark, and every other oef3 field is blanked before the
            ' pupil answers.
            lTot10.Text = "?"
            lTiental.Text = ""
            lEenh0.Text = ""
            lTiental2.Text = ""
            lEenh2.Text = ""
            lBij10.Text = ""
            lSomT1.Text = ""
            lSomE1.Text = ""
            lTermA.Text = ""
            lTermB.Text = ""
            lSomT2.Text = ""
            lSomE2.Text = ""

            raad0.Text = "Moeten de getallen van plaats wisselen?"
            raad0b.Text = "Klik  op  JA  of  NEEN ."
            ' The yes and no buttons are the pupil's only way to answer this question.
            btJa.Visible = True
            btNee.Visible = True

            RaamPlus1.Visible = False
            RaamPlus2.Visible = False
            RaamPlus3.Visible = False
            RaamPlus4.Visible = False
            RaamPlus5.Visible = False
            RaamPlus6.Visible = False
            RaamPlus7.Visible = False
            RaamPlus8.Visible = False
            '
            RaamSom1.Visible = False
            RaamSom2.Visible = False
            RaamSom3.Visible = False
            RaamSom4.Visible = False

        End If

        'zorg nu dat alleen de juiste aantal rode stippen op de rod verschijnen
        If lbTel1.Text = "11" Then
            ' Each lbTel1 value selects a fixed number of red dots, namely ten minus the ones
            ' hidden. "11" hides only Rood10 and leaves 9, while "21" hides Rood7 to Rood10 and
            ' leaves 6. Text matching none of the values hides nothing.
            Rood10.Visible = False
        ElseIf lbTel1.Text = "21" Then
            ' lbTerm1 is set to "?" again here, as it already was in the oef1 block.
            lbTerm1.Text = "?"
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel1.Text = "31" Then
            lbTerm1.Text = "?"
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel1.Text = "41" Then
            lbTerm1.Text = "?"
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel1.Text = "51" Then
            lbTerm1.Text = "?"
            Rood10.Visible = False
        ElseIf lbTel1.Text = "61" Then
            lbTerm1.Text = "?"
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel1.Text = "71" Then
            lbTerm1.Text = "?"
            Rood10.Visible = False
        ElseIf lbTel1.Text = "81" Then
            lbTerm1.Text = "?"
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel1.Text = "91" Then
            lbTerm1.Text = "?"
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False

        End If

        ' This chain is evaluated independently of the lbTel1 chain. "41" leaves Rood1 to Rood4,
        ' and "71" leaves only Rood1 and Rood2. If both counters match a value, the dots hidden by
        ' both chains stay hidden.
        If lbTel2.Text = "11" Then
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "21" Then
            ' This is the only branch of the lbTel2 chain that resets lbTerm1.
            lbTerm1.Text = "?"
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "31" Then
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "41" Then
            Rood5.Visible = False
            Rood6.Visible = False
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "51" Then
            Rood4.Visible = False
            Rood5.Visible = False
            Rood6.Visible = False
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "61" Then
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "71" Then
            Rood3.Visible = False
            Rood4.Visible = False
            Rood5.Visible = False
            Rood6.Visible = False
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "81" Then
            Rood9.Visible = False
            Rood10.Visible = False
        ElseIf lbTel2.Text = "91" Then
            Rood5.Visible = False
            Rood6.Visible = False
            Rood7.Visible = False
            Rood8.Visible = False
            Rood9.Visible = False
            Rood10.Visible = False

        End If


        ' lbTel3 selects the two terms of the oef2 exercise, for example "11" gives 9 and 5.
        ' btHulp_Click matches on exactly this text, so each pair written here decides which hint
        ' branch runs.
        If lbTel3.Text = "11" Then
            Term1.Text = "9"
            Term2.Text = "5"
        ElseIf lbTel3.Text = "21" Then
            Term1.Text = "5"
            Term2.Text = "8"
        ElseIf lbTel3.Text = "31" Then
            Term1.Text = "3"
            Term2.Text = "9"
        ElseIf lbTel3.Text = "41" Then
            Term1.Text = "7"
            Term2.Text = "6"
        ElseIf lbTel3.Text = "51" Then
            Term1.Text = "4"
            Term2.Text = "9"
        ElseIf lbTel3.Text = "61" Then
            Term1.Text = "7"
            Term2.Text = "9"
        ElseIf lbTel3.Text = "71" Then
            Term1.Text = "8"
            Term2.Text = "4"
        ElseIf lbTel3.Text = "81" Then
            Term1.Text = "9"
            Term2.Text = "9"
        ElseIf lbTel3.Text = "91" Then
            Term1.Text = "6"
            Term2.Text = "8"
        End If

        ' lbTel4 selects the oef3 sum shown in lbOef and copies its first term into lTerm1. For
        ' example, "61" shows "3 + 9" and sets lTerm1 to "3".
        If lbTel4.Text = "11" Then
            lbOef.Text = "6 + 9"
            lTerm1.Text = "6"
        ElseIf lbTel4.Text = "21" Then
            lbOef.Text = "4 + 8"
            lTerm1.Text = "4"
        ElseIf lbTel4.Text = "31" Then
            lbOef.Text = "7 + 6"
            lTerm1.Text = "7"
        ElseIf lbTel4.Text = "41" Then
            lbOef.Text = "5 + 8"
            lTerm1.Text = "5"
        ElseIf lbTel4.Text = "51" Then
            lbOef.Text = "8 + 9"
            lTerm1.Text = "8"
        ElseIf lbTel4.Text = "61" Then
            lbOef.Text = "3 + 9"
            lTerm1.Text = "3"
        ElseIf lbTel4.Text = "71" Then
            lbOef.Text = "4 + 7"
            lTerm1.Text = "4"
        ElseIf lbTel4.Text = "81" Then
            lbOef.Text = "5 + 6"
            lTerm1.Text = "5"


        ElseIf lbTel4.Text = "91" Then
            lbOef.Text = "5 + 9"
            lTerm1.Text = "5"
        End If

    End Sub
    '
    Private Sub btHulp_Click(sender As System.Object, e As System.EventArgs) Handles btHulp.Click    ''_17_04
        '

        If Term1.Text = "8" And Term2.Text = "7" And lbTel3.Text <> "0" Then
            ' Every branch shades in the same pattern, and only while lbTel3 is not "0". The last
            ' 10 − Term1 red dots turn SandyBrown, the same number of yellow dots turn DeepSkyBlue
            ' with a 3D border, and yellow dots above Term2 are hidden. For 8 and 7, Rood9 and
            ' Rood10 change, Geel1 and Geel2 are marked, and hiding Geel8 to Geel10 leaves seven.
            ' The branches only ever hide yellow dots and never show any.
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D    '_maak borderstyle "3D" (2-staps instr)
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel8.Visible = False                      '_maak gele stippen onzichtbaar____
            Geel9.Visible = False
            Geel10.Visible = False
        ElseIf Term1.Text = "9" And Term2.Text = "5" And lbTel3.Text <> "0" Then
            ' 9 needs one more dot to reach ten, so only Rood10 and Geel2 change. Hiding Geel6 to
            ' Geel10 leaves five yellow dots.
            Rood10.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.DeepSkyBlue
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

        ElseIf Term1.Text = "5" And Term2.Text = "8" And lbTel3.Text <> "0" Then
            ' 5 needs five more dots to reach ten, so five red and five yellow dots change. The
            ' marked yellow ones are Geel1 to Geel4 plus Geel6, not one unbroken run. Hiding Geel9
            ' and Geel10 leaves eight.
            Rood6.BackColor = Color.SandyBrown
            Rood7.BackColor = Color.SandyBrown
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D    '_maak borderstyle "3D" (2-staps instr)
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            Geel9.Visible = False
            Geel10.Visible = False

        ElseIf Term1.Text = "3" And Term2.Text = "9" And lbTel3.Text <> "0" Then
            ' 3 needs seven more dots, so Rood4 to Rood10 turn SandyBrown. Seven yellow dots are
            ' marked, skipping Geel7, and hiding only Geel10 leaves nine.
            Rood4.BackColor = Color.SandyBrown
            Rood5.BackColor = Color.SandyBrown
            Rood6.BackColor = Color.SandyBrown
            Rood7.BackColor = Color.SandyBrown
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel5.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel8.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D    '_maak borderstyle "3D" (2-staps instr)
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            Geel8.BorderStyle = BorderStyle.Fixed3D
            Geel10.Visible = False

        ElseIf Term1.Text = "7" And Term2.Text = "6" And lbTel3.Text <> "0" Then
            ' 7 needs three more dots, so Rood8 to Rood10 change and Geel1, Geel2 and Geel4 are
            ' marked. Hiding Geel7 to Geel10 leaves six.
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D    '_maak borderstyle "3D" (2-staps instr)
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

        ElseIf Term1.Text = "4" And Term2.Text = "9" And lbTel3.Text <> "0" Then
            ' 4 needs six more dots, so Rood5 to Rood10 and Geel1 to Geel6 change. Only Geel10 is
            ' hidden, which leaves nine.
            Rood5.BackColor = Color.SandyBrown
            Rood6.BackColor = Color.SandyBrown
            Rood7.BackColor = Color.SandyBrown
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel5.BackColor = Color.DeepSkyBlue
            Geel6.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D    '_maak borderstyle "3D" (2-staps instr)
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel5.BorderStyle = BorderStyle.Fixed3D
            Geel6.BorderStyle = BorderStyle.Fixed3D
            Geel10.Visible = False

        ElseIf Term1.Text = "7" And Term2.Text = "9" And lbTel3.Text <> "0" Then
            ' The shading is the same as for 7 and 6, but only Geel10 is hidden, so nine yellow
            ' dots remain instead of six.
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D    '_maak borderstyle "3D" (2-staps instr)
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel10.Visible = False

        ElseIf Term1.Text = "8" And Term2.Text = "4" And lbTel3.Text <> "0" Then
            ' 8 needs two more dots, so Rood9, Rood10, Geel1 and Geel2 change. Hiding Geel5 to
            ' Geel10 leaves four.
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D    '_maak borderstyle "3D" (2-staps instr)
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel5.Visible = False                      '_maak gele stippen onzichtbaar____
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            Geel10.Visible = False

        ElseIf Term1.Text = "9" And Term2.Text = "9" And lbTel3.Text <> "0" Then
            ' 9 needs one more dot, so Rood10 and Geel2 change. Hiding Geel10 leaves nine.
            Rood10.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.DeepSkyBlue
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel10.Visible = False

        ElseIf Term1.Text = "6" And Term2.Text = "8" And lbTel3.Text > 0 Then
            ' This test compares lbTel3 with the number 0, so its text is converted to a number,
            ' unlike the string tests in the earlier branches. 6 needs four more dots, so Rood7 to
            ' Rood10 and Geel1 to Geel4 change. Hiding Geel9 and Geel10 leaves eight.
            Rood7.BackColor = Color.SandyBrown
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = BorderStyle.Fixed3D    'maak borderstyle "3D" (2-staps instr)
            Geel2.BorderStyle = BorderStyle.Fixed3D
            Geel3.BorderStyle = BorderStyle.Fixed3D
            Geel4.BorderStyle = BorderStyle.Fixed3D
            Geel9.Visible = False
            Geel10.Visible = False
        End If

    End Sub

End Class
