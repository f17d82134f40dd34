' Runs once per Timer2000 tick. It clears the previous answer feedback, then reads the step
' counters lbTel1 to lbTel4, whose label text records where each of four sentence exercises
' stands. For whichever counter matches, it lays out the next sentence, the verb word and the
' input boxes. Once a setup step has run, the code appends '-' to the counter, so the same value
' cannot start it again on a later tick. When a counter reaches its end value, the form shows an
' evaluation panel, stores the result through resultaat_invoegen and picks a picture and message
' from op and Totaal, which, like Goed and Fout, are read but not assigned here.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Public Class pv_tt_dansen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in a fixed order: feedback reset, exercise 1 block, exercise 2 and 3 step blocks,
    ''' exercise 4 block, then the end-of-exercise evaluation. The blocks do not exclude each other,
    ''' because each tests only its own counter. The end checks at the bottom therefore see counters
    ''' already rewritten above, for example '11' turned into '11-'.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Disabling the timer inside its own tick means each start yields a single tick. The next
        ' delay needs Timer2000 to be enabled again outside this handler.
        Timer2000.Enabled = False

        ' Only one feedback pair is hidden per tick. goed2 is tested before goed1 and goed3, so if
        ' several were visible the others stay shown. The goed3 case hides raad2 and also resets
        ' the colour of the five entry boxes.
        If goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False

        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False

        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False

            ' Returns the five entry boxes used by exercises 2 and 3 to their neutral light yellow
            ' once the goed3 feedback is removed.
            stam1a.BackColor = Color.LightYellow
            stam2a.BackColor = Color.LightYellow
            uitgang1a.BackColor = Color.LightYellow
            uitgang2a.BackColor = Color.LightYellow
            pv1a.BackColor = Color.LightYellow
        End If

        ' Halfway point of exercise 1: counter '11' means sentences 1 to 10 are done. The text is
        ' rewritten to '11-' first. That lets the sentence chain below match '11-' on this same
        ' tick, and later ticks with an unchanged counter do not clear the board again.
        If lbTel1.Text = "11" Then 'ingave oefening 1
            lbTel1.Text = "11-"
            ' Verb labels go back to blue and the sentence labels get a common background, so the
            ' second half starts with uniform colours.
            lb1a.ForeColor = Color.Blue
            lb2a.ForeColor = Color.Blue
            lb3a.ForeColor = Color.Blue
            lb4a.ForeColor = Color.Blue
            lb5a.ForeColor = Color.Blue
            lb6a.ForeColor = Color.Blue
            lb7a.ForeColor = Color.Blue
            lb8a.ForeColor = Color.Blue
            lb9a.ForeColor = Color.Blue
            lb10a.ForeColor = Color.Blue

            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            ' Each lbNa is placed over the verb of the sentence that lbN shows in the second half
            ' (sentences 11 to 20), so its position and width differ per word. For example, lb1a
            ' gets 106 by 28 at (99, 79) to cover 'openen' in sentence 11.
            lb1a.Location = New Point(99, 79)
            lb1a.Size = New System.Drawing.Size(106, 28)
            lb2a.Location = New Point(61, 124)
            lb2a.Size = New System.Drawing.Size(112, 28)
            lb3a.Location = New Point(112, 169)
            lb3a.Size = New System.Drawing.Size(104, 28)
            lb4a.Location = New Point(186, 214)
            lb4a.Size = New System.Drawing.Size(94, 28)
            lb5a.Location = New Point(251, 259)
            lb5a.Size = New System.Drawing.Size(87, 28)
            lb6a.Location = New Point(65, 304)
            lb6a.Size = New System.Drawing.Size(128, 28)
            lb7a.Location = New Point(138, 349)
            lb7a.Size = New System.Drawing.Size(81, 28)
            lb8a.Location = New Point(55, 394)
            lb8a.Size = New System.Drawing.Size(116, 28)
            lb9a.Location = New Point(124, 438)
            lb9a.Size = New System.Drawing.Size(132, 28)
            lb10a.Location = New Point(221, 484)
            lb10a.Size = New System.Drawing.Size(140, 28)

            ' lb1 and lb1a stay visible because sentence 11 reuses them at once. Rows 2 to 10 are
            ' hidden and emptied, and they reappear one by one as the counter reaches 12 to 20.
            lb2.Visible = False
            lb3.Visible = False
            lb4.Visible = False
            lb5.Visible = False
            lb6.Visible = False
            lb7.Visible = False
            lb8.Visible = False
            lb9.Visible = False
            lb10.Visible = False

            lb2a.Visible = False
            lb3a.Visible = False
            lb4a.Visible = False
            lb5a.Visible = False
            lb6a.Visible = False
            lb7a.Visible = False
            lb8a.Visible = False
            lb9a.Visible = False
            lb10a.Visible = False

            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""

            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
        End If

        ' Reveals the row for the current sentence. Counter N uses row N for 2 to 10 and row N
        ' minus 10 for 12 to 20, putting the full sentence in lbN and only its verb in lbNa. For
        ' example, counter 14 shows sentence 14 in lb4 with 'wandel' in lb4a.
        If lbTel1.Text = "2" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  2.  De  leerlingen  leren  vlijtig hun  lessen. "
            lb2a.Text = "leren"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  3.  Denk  jij  nog  terug  aan  die  fijne  uitstap ?"
            lb3a.Text = "Denk"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  4.  Ik  krijg  er de kriebels  van."
            lb4a.Text = "krijg"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  5.  Waarom  juichen  die  mensen  zo ?"
            lb5a.Text = "juichen"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  6.  De nieuwe kleuter  huilt  al de hele ochtend."
            lb6a.Text = "huilt"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  7.  Wat  zingt  dat  meisje  prachtig !"
            lb7a.Text = "zingt"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  8.  Mijn  grote  zus  kletst  de  hele  tijd."
            lb8a.Text = "kletst"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  9.  Hoera,  het  sneeuwt  al  de  hele  morgen !"
            lb9a.Text = "sneeuwt"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "10.  Luistert  je  broertje  aandachtig ?"
            lb10a.Text = "Luistert"
        ElseIf lbTel1.Text = "11-" Then
            lb1.Text = "  11.  Blij  openen  we  de  deur  voor  de  sint."
            lb1a.Text = "openen"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Visible = True
            lb2.Visible = True
            lb2.Text = "  12.  Rekenen  jullie  graag  in  de  klas ?"
            lb2a.Text = "Rekenen"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Visible = True
            lb3.Visible = True
            lb3.Text = "  13.  Wie  babbelt  daar  de  hele  tijd ?"
            lb3a.Text = "babbelt"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Visible = True
            lb4.Visible = True
            lb4.Text = "  14.  Met  vader  wandel  ik  in  het  bos."
            lb4a.Text = "wandel"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Visible = True
            lb5.Visible = True
            lb5.Text = "  15.  Op  dit  ogenblik  regent  het  pijpenstelen."
            lb5a.Text = "regent"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Visible = True
            lb6.Visible = True
            lb6.Text = "  16.  Vertrekken  jullie  morgen  naar  Spanje ?"
            lb6a.Text = "Vertrekken"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Visible = True
            lb7.Visible = True
            lb7.Text = "  17.  Straks  begin  ik  aan  mijn  huiswerk."
            lb7a.Text = "begin"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Visible = True
            lb8.Visible = True
            lb8.Text = "  18.  Verzamel  jij  ook  zeeschelpjes ?"
            lb8a.Text = "Verzamel"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Visible = True
            lb9.Visible = True
            lb9.Text = "  19.  Oom  bewondert  mijn  kunstige  tekening."
            lb9a.Text = "bewondert"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Visible = True
            lb10.Visible = True
            lb10.Text = "  20.  Mijn  vrienden  vergezellen  mij."
            lb10a.Text = "vergezellen"
        End If

        ' Exercise 2 runs five counter steps per sentence, with counter 2 to 50 for sentences 1 to
        ' 10. VB evaluates And before Or, so each pair reads 'counter above 1 and Goed is this
        ' multiple of five'. lbTel2.Text > "1" compares text: '2' and '11' pass, while '1' does
        ' not. When Goed sits at 5, 10 and so on up to 50, the whole answer row is cleared and
        ' focus returns to stam1a, and this branch takes priority over the step branches below.
        If lbTel2.Text > "1" And Goed = "5" Or lbTel2.Text > "1" And Goed = "10" Or lbTel2.Text > "1" And Goed = "15" _
                          Or lbTel2.Text > "1" And Goed = "20" Or lbTel2.Text > "1" And Goed = "25" Or lbTel2.Text > "1" And Goed = "30" _
                          Or lbTel2.Text > "1" And Goed = "35" Or lbTel2.Text > "1" And Goed = "40" Or lbTel2.Text > "1" And Goed = "45" _
                          Or lbTel2.Text > "1" And Goed = "50" Then
            ' uitgang1x, uitgang2x and stam2x are made visible again here; the step branches below
            ' hide them one at a time as each entry opens.
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

        ElseIf lbTel2.Text = "2" Or lbTel2.Text = "7" Or lbTel2.Text = "12" Or lbTel2.Text = "17" Or lbTel2.Text = "22" _
                          Or lbTel2.Text = "27" Or lbTel2.Text = "32" Or lbTel2.Text = "37" Or lbTel2.Text = "42" _
                          Or lbTel2.Text = "47" Then
            ' Otherwise the counter's place in its group of five picks the next entry: remainder 2
            ' opens uitgang1a, 3 opens stam2a, 4 opens uitgang2a, and multiples of five open pv1a.
            ' For example, counter 17 is 15 plus 2, so uitgang1x is hidden and uitgang1a gets
            ' focus.
            uitgang1x.Visible = False
            uitgang1a.Focus()

        ElseIf lbTel2.Text = "3" Or lbTel2.Text = "8" Or lbTel2.Text = "13" Or lbTel2.Text = "18" Or lbTel2.Text = "23" _
                          Or lbTel2.Text = "28" Or lbTel2.Text = "33" Or lbTel2.Text = "38" Or lbTel2.Text = "43" _
                          Or lbTel2.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()

        ElseIf lbTel2.Text = "4" Or lbTel2.Text = "9" Or lbTel2.Text = "14" Or lbTel2.Text = "19" Or lbTel2.Text = "24" _
                          Or lbTel2.Text = "29" Or lbTel2.Text = "34" Or lbTel2.Text = "39" Or lbTel2.Text = "44" _
                          Or lbTel2.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()

        ElseIf lbTel2.Text = "5" Or lbTel2.Text = "10" Or lbTel2.Text = "15" Or lbTel2.Text = "20" Or lbTel2.Text = "25" _
                          Or lbTel2.Text = "30" Or lbTel2.Text = "35" Or lbTel2.Text = "40" Or lbTel2.Text = "45" _
                          Or lbTel2.Text = "50" Then
            ' The last step of each group empties pv1a before focusing it, so the combined answer
            ' is typed into an empty box.
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' Counter values 6, 11 and so on up to 46 begin sentences 2 to 10: value 5k+1 starts
        ' sentence k+1, so 21 starts sentence 5. pv1a is moved under that sentence's verb and
        ' sized to it, infini gets the verb's full form ('denken' for 'Denk'), zin gets the
        ' sentence, and stam1a is emptied for the first entry.
        If lbTel2.Text = "6" Then '1e keer
            ' The '-' suffix stops this branch from running again on a later tick while the
            ' counter is unchanged. None of the step checks above match a suffixed value either.
            lbTel2.Text = "6-"
            pv1a.Location = New Point(206, 330)
            pv1a.Size = New System.Drawing.Size(79, 28)
            infini.Text = "leren"
            zin.Text = "  2.  De  leerlingen  leren  vlijtig  hun  lessen. "
            stam1a.Text = ""

        ElseIf lbTel2.Text = "11" Then '2e keer
            lbTel2.Text = "11-"
            pv1a.Location = New Point(52, 330)
            pv1a.Size = New System.Drawing.Size(66, 28)
            infini.Text = "denken"
            zin.Text = "  3.  Denk  jij  nog  terug  aan  die  fijne  uitstap ?"
            stam1a.Text = ""

        ElseIf lbTel2.Text = "16" Then '3e keer
            lbTel2.Text = "16-"
            pv1a.Location = New Point(77, 330)
            pv1a.Size = New System.Drawing.Size(71, 28)
            infini.Text = "krijgen"
            zin.Text = "  4.  Ik  krijg  er  de  kriebels  van."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "21" Then '4e keer
            lbTel2.Text = "21-"
            pv1a.Location = New Point(147, 330)
            pv1a.Size = New System.Drawing.Size(103, 28)
            infini.Text = "juichen"
            zin.Text = "  5.  Waarom  juichen  die  mensen  zo ?"
            stam1a.Text = ""

        ElseIf lbTel2.Text = "26" Then '5e keer
            lbTel2.Text = "26-"
            pv1a.Location = New Point(268, 330)
            pv1a.Size = New System.Drawing.Size(66, 28)
            infini.Text = "huilen"
            zin.Text = "  6.  De  nieuwe  kleuter  huilt  al  de  hele  ochtend."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "31" Then '6e keer
            lbTel2.Text = "31-"
            pv1a.Location = New Point(100, 330)
            pv1a.Size = New System.Drawing.Size(75, 28)
            infini.Text = "zingen"
            zin.Text = "  7.  Wat  zingt  dat  meisje  prachtig !"
            stam1a.Text = ""

        ElseIf lbTel2.Text = "36" Then '7e keer
            lbTel2.Text = "36-"
            pv1a.Location = New Point(225, 330)
            pv1a.Size = New System.Drawing.Size(75, 28)
            infini.Text = "kletsen"
            zin.Text = "  8.  Mijn  grote  zus  kletst  de  hele  tijd."
            stam1a.Text = ""

        ElseIf lbTel2.Text = "41" Then '8e keer
            lbTel2.Text = "41-"
            pv1a.Location = New Point(178, 330)
            pv1a.Size = New System.Drawing.Size(108, 28)
            infini.Text = "sneeuwen"
            zin.Text = "  9.  Hoera,  het  sneeuwt  al  de  hele  morgen !"
            stam1a.Text = ""

        ElseIf lbTel2.Text = "46" Then '9e keer
            lbTel2.Text = "46-"
            pv1a.Location = New Point(48, 330)
            pv1a.Size = New System.Drawing.Size(96, 28)
            infini.Text = "luisteren"
            zin.Text = "10.  Luistert  je  broertje  aandachtig ?"
            stam1a.Text = ""
        End If

        ' Exercise 3 repeats the exercise 2 cycle on the same shared entry boxes, reading lbTel3
        ' instead. The same text comparison and And-before-Or grouping apply.
        If lbTel3.Text > "1" And Goed = "5" Or lbTel3.Text > "1" And Goed = "10" Or lbTel3.Text > "1" And Goed = "15" _
                                             Or lbTel3.Text > "1" And Goed = "20" Or lbTel3.Text > "1" And Goed = "25" Or lbTel3.Text > "1" And Goed = "30" _
                                             Or lbTel3.Text > "1" And Goed = "35" Or lbTel3.Text > "1" And Goed = "40" Or lbTel3.Text > "1" And Goed = "45" _
                                             Or lbTel3.Text > "1" And Goed = "50" Then
            stam1a.Focus()
            stam2a.Text = ""
            uitgang1a.Text = ""
            uitgang2a.Text = ""
            pv1a.Text = ""
            uitgang1x.Visible = True
            uitgang2x.Visible = True
            stam2x.Visible = True

        ElseIf lbTel3.Text = "2" Or lbTel3.Text = "7" Or lbTel3.Text = "12" Or lbTel3.Text = "17" Or lbTel3.Text = "22" _
                          Or lbTel3.Text = "27" Or lbTel3.Text = "32" Or lbTel3.Text = "37" Or lbTel3.Text = "42" _
                          Or lbTel3.Text = "47" Then
            uitgang1x.Visible = False
            uitgang1a.Focus()

        ElseIf lbTel3.Text = "3" Or lbTel3.Text = "8" Or lbTel3.Text = "13" Or lbTel3.Text = "18" Or lbTel3.Text = "23" _
                          Or lbTel3.Text = "28" Or lbTel3.Text = "33" Or lbTel3.Text = "38" Or lbTel3.Text = "43" _
                          Or lbTel3.Text = "48" Then
            stam2x.Visible = False
            stam2a.Focus()

        ElseIf lbTel3.Text = "4" Or lbTel3.Text = "9" Or lbTel3.Text = "14" Or lbTel3.Text = "19" Or lbTel3.Text = "24" _
                          Or lbTel3.Text = "29" Or lbTel3.Text = "34" Or lbTel3.Text = "39" Or lbTel3.Text = "44" _
                          Or lbTel3.Text = "49" Then
            uitgang2x.Visible = False
            uitgang2a.Focus()

        ElseIf lbTel3.Text = "5" Or lbTel3.Text = "10" Or lbTel3.Text = "15" Or lbTel3.Text = "20" Or lbTel3.Text = "25" _
                          Or lbTel3.Text = "30" Or lbTel3.Text = "35" Or lbTel3.Text = "40" Or lbTel3.Text = "45" _
                          Or lbTel3.Text = "50" Then
            pv1a.Text = ""
            pv1a.Focus()
        End If

        ' Here 5k+1 starts sentence k+11, so 6 gives sentence 12 and 46 gives sentence 20. pv1a
        ' stays at y 330 as in exercise 2, but its x and width follow the verb of the new
        ' sentence.
        If lbTel3.Text = "6" Then '1e keer
            lbTel3.Text = "6-"
            pv1a.Location = New Point(65, 330)
            pv1a.Size = New System.Drawing.Size(108, 28)
            infini.Text = "rekenen"
            zin.Text = "  12.  Rekenen  jullie  graag  in  de  klas ?"
            stam1a.Text = ""

        ElseIf lbTel3.Text = "11" Then '2e keer
            lbTel3.Text = "11-"
            pv1a.Location = New Point(112, 330)
            pv1a.Size = New System.Drawing.Size(105, 28)
            infini.Text = "babbelen"
            zin.Text = "  13.  Wie  babbelt  daar  de  hele  tijd ?"
            stam1a.Text = ""

        ElseIf lbTel3.Text = "16" Then '3e keer
            lbTel3.Text = "16-"
            pv1a.Location = New Point(184, 330)
            pv1a.Size = New System.Drawing.Size(100, 28)
            infini.Text = "wandelen"
            zin.Text = "  14.  Met  vader  wandel  ik  in  het  bos."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "21" Then '4e keer
            lbTel3.Text = "21-"
            pv1a.Location = New Point(250, 330)
            pv1a.Size = New System.Drawing.Size(89, 28)
            infini.Text = "regenen"
            zin.Text = "  15.  Op  dit  ogenblik  regent  het  pijpenstelen."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "26" Then '5e keer
            lbTel3.Text = "26-"
            pv1a.Location = New Point(65, 330)
            pv1a.Size = New System.Drawing.Size(126, 28)
            infini.Text = "vertrekken"
            zin.Text = "  16.  Vertrekken  jullie  morgen  naar  Spanje ?"
            stam1a.Text = ""

        ElseIf lbTel3.Text = "31" Then '6e keer
            lbTel3.Text = "31-"
            pv1a.Location = New Point(140, 330)
            pv1a.Size = New System.Drawing.Size(85, 28)
            infini.Text = "beginnen"
            zin.Text = "  17.  Straks  begin  ik  aan  mijn  huiswerk."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "36" Then '7e keer
            lbTel3.Text = "36-"
            pv1a.Location = New Point(65, 330)
            pv1a.Size = New System.Drawing.Size(109, 28)
            infini.Text = "verzamelen"
            zin.Text = "  18.  Verzamel  jij  ook  zeeschelpjes ?"
            stam1a.Text = ""

        ElseIf lbTel3.Text = "41" Then '8e keer
            lbTel3.Text = "41-"
            pv1a.Location = New Point(123, 330)
            pv1a.Size = New System.Drawing.Size(135, 28)
            infini.Text = "bewonderen"
            zin.Text = "  19.  Oom  bewondert  mijn  kunstige  tekening."
            stam1a.Text = ""

        ElseIf lbTel3.Text = "46" Then '9e keer
            lbTel3.Text = "46-"
            pv1a.Location = New Point(222, 330)
            pv1a.Size = New System.Drawing.Size(145, 28)
            infini.Text = "vergezellen"
            zin.Text = "  20.  Mijn  vrienden  vergezellen  mij."
            stam1a.Text = ""
        End If

        ' Exercise 4 uses counter N from 2 to 10 to activate box tbN, and from 11 to 20 it reuses
        ' tb(N-10). The box is highlighted and laid over the verb in its row so the answer is
        ' typed in place. lbNb shows the sentence and infinitief the verb's full form. Row
        ' positions step by 45 pixels, from 89 for tb1 through 134 for tb2 up to 494 for tb10.
        If lbTel4.Text = "2" Then 'ingave
            tb2.Focus()
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(204, 134)
            tb2.Size = New System.Drawing.Size(79, 28)
            lb2b.Text = "  2.  De  leerlingen  leren  vlijtig hun  lessen. "
            infinitief.Text = "leren"

        ElseIf lbTel4.Text = "3" Then 'ingave
            tb3.Focus()
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(52, 179)
            tb3.Size = New System.Drawing.Size(66, 28)
            lb3b.Text = "  3.  Denk  jij  nog  terug  aan  die  fijne  uitstap ?"
            infinitief.Text = "denken"

        ElseIf lbTel4.Text = "4" Then       'ingave
            tb4.Focus()
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(77, 224)
            tb4.Size = New System.Drawing.Size(71, 28)
            lb4b.Text = "  4.  Ik  krijg   er de kriebels  van."
            infinitief.Text = "krijgen"

        ElseIf lbTel4.Text = "5" Then       'ingave
            tb5.Focus()
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(146, 269)
            tb5.Size = New System.Drawing.Size(101, 28)
            lb5b.Text = "  5.  Waarom  juichen  die  mensen  zo ?"
            infinitief.Text = "juichen"

        ElseIf lbTel4.Text = "6" Then       'ingave
            tb6.Focus()
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(254, 314)
            tb6.Size = New System.Drawing.Size(66, 28)
            lb6b.Text = "  6.  De nieuwe kleuter  huilt  al de hele ochtend."
            infinitief.Text = "huilen"

        ElseIf lbTel4.Text = "7" Then       'ingave
            tb7.Focus()
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(100, 359)
            tb7.Size = New System.Drawing.Size(75, 28)
            lb7b.Text = "  7.  Wat  zingt  dat  meisje  prachtig !"
            infinitief.Text = "zingen"

        ElseIf lbTel4.Text = "8" Then 'ingave
            tb8.Focus()
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(225, 404)
            tb8.Size = New System.Drawing.Size(75, 28)
            lb8b.Text = "  8.  Mijn  grote  zus  kletst  de  hele  tijd."
            infinitief.Text = "kletsen"

        ElseIf lbTel4.Text = "9" Then 'ingave
            tb9.Focus()
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(178, 449)
            tb9.Size = New System.Drawing.Size(108, 28)
            lb9b.Text = "  9.  Hoera,  het  sneeuwt  al  de  hele  morgen !"
            infinitief.Text = "sneeuwen"

        ElseIf lbTel4.Text = "10" Then 'ingave
            tb10.Focus()
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(52, 494)
            tb10.Size = New System.Drawing.Size(105, 28)
            lb10b.Text = "10.  Luistert    je  broertje  aandachtig ?"
            infinitief.Text = "luisteren"

        ElseIf lbTel4.Text = "11" Then
            ' Sentence 11 starts the second half in tb1, whose text is emptied first. The reset
            ' block below then clears and shrinks the other nine boxes on this same tick.
            tb1.Text = ""
            tb1.Focus()
            lb1b.Text = "  11.  Blij  openen  we  de  deur  voor  de  sint."
            infinitief.Text = "openen"
            tb1.BackColor = Color.PaleGoldenrod
            tb1.Location = New Point(102, 89)
            tb1.Size = New System.Drawing.Size(105, 28)

        ElseIf lbTel4.Text = "12" Then
            tb2.Focus()
            lb2b.Text = "  12.  Rekenen  jullie  graag  in  de  klas ?"
            infinitief.Text = "rekenen"
            tb2.BackColor = Color.PaleGoldenrod
            tb2.Location = New Point(65, 134)
            tb2.Size = New System.Drawing.Size(108, 28)

        ElseIf lbTel4.Text = "13" Then
            tb3.Focus()
            lb3b.Text = "  13.  Wie  babbelt  daar  de  hele  tijd ?"
            infinitief.Text = "babbelen"
            tb3.BackColor = Color.PaleGoldenrod
            tb3.Location = New Point(112, 179)
            tb3.Size = New System.Drawing.Size(105, 28)

        ElseIf lbTel4.Text = "14" Then
            tb4.Focus()
            lb4b.Text = "  14.  Met  vader  wandel   ik  in  het  bos."
            infinitief.Text = "wandelen"
            tb4.BackColor = Color.PaleGoldenrod
            tb4.Location = New Point(185, 224)
            tb4.Size = New System.Drawing.Size(102, 28)

        ElseIf lbTel4.Text = "15" Then
            tb5.Focus()
            lb5b.Text = "  15.  Op  dit  ogenblik  regent  het  pijpenstelen."
            infinitief.Text = "regenen"
            tb5.BackColor = Color.PaleGoldenrod
            tb5.Location = New Point(250, 269)
            tb5.Size = New System.Drawing.Size(89, 28)

        ElseIf lbTel4.Text = "16" Then
            tb6.Focus()
            lb6b.Text = "  16.  Vertrekken  jullie  morgen  naar  Spanje ?"
            infinitief.Text = "vertrekken"
            ' For sentences 16, 17 and 20, pv2 and pv3 are also moved along the top line at y 5,
            ' with x values that differ per sentence.
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(217, 5)
            tb6.BackColor = Color.PaleGoldenrod
            tb6.Location = New Point(65, 314)
            tb6.Size = New System.Drawing.Size(126, 28)

        ElseIf lbTel4.Text = "17" Then
            tb7.Focus()
            lb7b.Text = "  17.  Straks    begin    ik  aan  mijn  huiswerk."
            infinitief.Text = "beginnen"
            pv2.Location = New Point(279, 5)
            pv3.Location = New Point(196, 5)
            tb7.BackColor = Color.PaleGoldenrod
            tb7.Location = New Point(140, 359)
            tb7.Size = New System.Drawing.Size(109, 28)

        ElseIf lbTel4.Text = "18" Then
            tb8.Focus()
            lb8b.Text = "  18.  Verzamel  jij  ook  zeeschelpjes ?"
            infinitief.Text = "verzamelen"
            tb8.BackColor = Color.PaleGoldenrod
            tb8.Location = New Point(65, 404)
            tb8.Size = New System.Drawing.Size(109, 28)

        ElseIf lbTel4.Text = "19" Then
            tb9.Focus()
            lb9b.Text = "  19.  Oom  bewondert  mijn  kunstige  tekening."
            infinitief.Text = "bewonderen"
            tb9.BackColor = Color.PaleGoldenrod
            tb9.Location = New Point(123, 449)
            tb9.Size = New System.Drawing.Size(135, 28)

        ElseIf lbTel4.Text = "20" Then
            tb10.Focus()
            lb10b.Text = "  20.  Mijn  vrienden  vergezellen  mij."
            infinitief.Text = "vergezellen"
            pv2.Location = New Point(196, 5)
            pv3.Location = New Point(217, 5)
            tb10.BackColor = Color.PaleGoldenrod
            tb10.Location = New Point(222, 494)
            tb10.Size = New System.Drawing.Size(135, 28)

        End If

        ' Runs after the chain above on the same tick. tb1 keeps the place it was just given,
        ' while tb2 to tb10 are parked at (3, 0) with a 1 by 1 size until counters 12 to 20 lay
        ' them out again. Rewriting the counter to '11-' keeps both this reset and the tb1 setup
        ' from repeating on later ticks.
        If lbTel4.Text = "11" Then
            lbTel4.Text = "11-"

            tb1.BackColor = Color.PaleGoldenrod
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            tb6.BackColor = Color.LemonChiffon
            tb7.BackColor = Color.LemonChiffon
            tb8.BackColor = Color.LemonChiffon
            tb9.BackColor = Color.LemonChiffon
            tb10.BackColor = Color.LemonChiffon

            tb2.Location = New Point(3, 0)
            tb3.Location = New Point(3, 0)
            tb4.Location = New Point(3, 0)
            tb5.Location = New Point(3, 0)
            tb6.Location = New Point(3, 0)
            tb7.Location = New Point(3, 0)
            tb8.Location = New Point(3, 0)
            tb9.Location = New Point(3, 0)
            tb10.Location = New Point(3, 0)

            tb2.Size = New System.Drawing.Size(1, 1)
            tb3.Size = New System.Drawing.Size(1, 1)
            tb4.Size = New System.Drawing.Size(1, 1)
            tb5.Size = New System.Drawing.Size(1, 1)
            tb6.Size = New System.Drawing.Size(1, 1)
            tb7.Size = New System.Drawing.Size(1, 1)
            tb8.Size = New System.Drawing.Size(1, 1)
            tb9.Size = New System.Drawing.Size(1, 1)
            tb10.Size = New System.Drawing.Size(1, 1)

            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""

            ' All ten box texts and pv1 to pv3 are emptied, so no first-half answer carries into
            ' sentences 11 to 20.
            tb1.Text = ""
            tb2.Text = ""
            tb3.Text = ""
            tb4.Text = ""
            tb5.Text = ""
            tb6.Text = ""
            tb7.Text = ""
            tb8.Text = ""
            tb9.Text = ""
            tb10.Text = ""

            pv1.Text = ""
            pv2.Text = ""
            pv3.Text = ""
        End If

        ' The end of an exercise is counter 21 for exercises 1 and 4 (twenty sentences) and 51 for
        ' exercises 2 and 3 (ten sentences of five steps), paired with Totaal 20 or 50. The first
        ' test gives '-' when op is at or above 23 or 55. The second gives '+' for any end counter
        ' not caught by the first, and it does not check Totaal.
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "51" And Totaal = "50" And op >= "55" Or lbTel3.Text = "51" And Totaal = "50" And op >= "55" _
            Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            ' A fail and a pass differ only in the sign in voldoende and in which sound file
            ' audio1 is pointed at; the evaluation panel is shown in both cases.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "51" Or lbTel3.Text = "51" _
            Or lbTel4.Text = "21" Then
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' The result is stored only when Totaal matches as well. It is stored after voldoende
        ' holds its '+' or '-', so the verdict goes into the record together with the family name,
        ' name, Goed and Fout. Because of the ElseIf chain, at most one exercise is recorded per
        ' tick, with exercise 1 tested first.
        If lbTel1.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("1-PV-TT-DANSEN -- op pv klikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "51" And Totaal = "50" Then
            resultaat_invoegen("2-PV-TT-DANSEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "51" And Totaal = "50" Then
            resultaat_invoegen("3-PV-TT-DANSEN -- pv samenstellen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("4-PV-TT-DANSEN -- pv intikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' Picture and text follow op. For exercises 1 and 4, 20 gives 'all correct', 21 and 22
        ' give one and two mistakes, and 23 or more gives too many. For exercises 2 and 3 the same
        ' scale runs from 50 to 55. The messages thus treat op minus Totaal as the mistake count:
        ' a pass points to the next menu number and a fail sends the pupil back to the same one.
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "50" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op = "54" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "51" And Totaal = "50" And op >= "55" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "50" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "51" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "52" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "53" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op = "54" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "51" And Totaal = "50" And op >= "55" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        End If
    End Sub
End Class
