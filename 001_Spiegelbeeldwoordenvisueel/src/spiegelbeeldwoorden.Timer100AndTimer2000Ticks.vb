' Runs a word-and-letter exercise as a polling state machine: the Timer100 handler re-checks label
' texts and control visibility on each tick, and the Timer2000 handler clears one kind of feedback
' after a delay. The eight labels lbTel1 to lbTel8 work as round markers, and a text of "1+" makes
' the next tick reset the scores and load that round's word and choices. Hidden controls such as
' goedx, foutx, goed1, goed2, fout1 and fout1a act as signals that other handlers switch on. This
' code reads them, updates the score labels through GoedScore, FoutScore, TotaalScore and OpScore,
' and switches them off again. The fields Goed, Fout, Totaal and op are shared with those score
' functions, and Timer100_Tick arms Timer2000 and Timer4000.
Partial Public Class spiegelbeeldwoorden
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The work runs in a fixed order because each stage reads what the earlier stage left behind.
    ''' The order is layout, round reset, round loading, sound, scoring, feedback, answer follow-up,
    ''' and then the word for the current step.
    ''' </summary>
    Private Sub Timer100_Tick(sender As System.Object, e As System.EventArgs) Handles Timer100.Tick

        ' The layout is set again on every tick, so any other code that moves these panels or
        ' evaluation lists is undone within one interval.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' lbEv1 spans y 2 to 302 (2 + 300), so lbEv2 starts exactly where lbEv1 ends.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' Only an empty string triggers this, and the check runs on every tick, so the name box
        ' keeps taking focus until something is typed in it.
        If tbNaam.Text = "" Then 'niks of een spatie voor-de-naam
            tbNaam.Focus()
        End If


        ' This reset must run before the round-loading chain below, because that chain changes the
        ' matching "1+" back to "1". After that change, neither block fires again on later ticks.
        ' VB's Or evaluates all eight comparisons.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" _
            Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" _
            Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Then 'Beginuren is gekend
            ' Every message built from tbNaam.Text starts with whatever is in the box, so an empty
            ' name leaves the text starting with a comma.
            info.Text = tbNaam.Text & ", klik op het woord met de-zelf-de let-ters als het woord links."
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            goed1a.Visible = False
            mnInfo.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            klikX.Visible = False

            ' The reset returns to the state before any answer: only the target word puz1x and the
            ' first prompt raad0 stay visible, and every goed/fout feedback control is hidden.
            puz1x.Visible = True
            puz1y.Visible = False

            goed1.Visible = False
            goed2.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            fout1.Visible = False
            fout1a.Visible = False

            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False

            ' The visible score labels and the fields Goed, Fout, Totaal and op are both set to
            ' zero, so the score functions called later start from the same value that is
            ' displayed.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"

            ' These fields are shared with GoedScore, FoutScore, TotaalScore and OpScore, which
            ' fill the score labels further down.
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            btOef.Visible = False

            ' The answer and choice labels are cleared here. The puz1a/puz1b checks in the
            ' feedback stage below treat an empty text as "no answer yet", so clearing them also
            ' stops puz1y from being shown at once.
            puz1y.Text = ""

            lb2a1.Text = ""
            lb3a1.Text = ""
            lb4a1.Text = ""
            lb5a1.Text = ""
            lb6a1.Text = ""
            lb7a1.Text = ""
            lb8a1.Text = ""
            lb9a1.Text = ""
            lb10a1.Text = ""

            lb1a2.Text = ""
            lb2a2.Text = ""
            lb3a2.Text = ""
            lb4a2.Text = ""
            lb5a2.Text = ""
            lb6a2.Text = ""
            lb7a2.Text = ""
            lb8a2.Text = ""
            lb9a2.Text = ""
            lb10a2.Text = ""

            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz1b.Text = ""
            puz2b.Text = ""
            puz3b.Text = ""
            puz4b.Text = ""

            ' The evaluation panel and its three pictures are hidden at the start of each round.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If

        ' 1-3 letters
        'klopt
        If lbTel1.Text = "1+" Then
            ' Only the first label that reads "1+" in this ElseIf chain is loaded. Turning it into
            ' "1" makes the load happen once per round, not on every tick.
            lbTel1.Text = "1"

            '////////////////////////////////////////////////
            mnInfo.Visible = True
            ' The four prompts raad0 to raad3 are filled here, but which one is shown is decided
            ' later by the feedback stage.
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te let-ters, " & tbNaam.Text & " !"
            raad1.Text = "juist, " & tbNaam.Text & " !  doe zo voort."
            raad2.Text = "goed, " & tbNaam.Text & " !  lees de twee woor-den."
            raad3.Text = "fout, " & tbNaam.Text & ", " & "kijk goed naar het woord bo-ven-aan."
            '/////////////////////////////////////////////////////////
            Panel1.Visible = True
            ' Rounds 1 to 4 use Panel1: puz1x holds the target word and puz1 to puz4 hold letters
            ' to pick from. An empty puz4 means the word has only three distinct letters, as in
            ' "raam" with a, r and m.
            puz1x.Text = "raam"
            puz1.Text = "a"
            puz2.Text = "r"
            puz3.Text = "m"  'hier geen kommabijvoegen
            puz4.Text = ""
            '///////////////////////////////////

        ElseIf lbTel2.Text = "1+" Then
            ' A trace for this case: lbTel2 = "1+" sets it to "1", shows Panel1, sets the word
            ' "kat" and the letters a, t, k, and leaves puz4 empty.
            lbTel2.Text = "1"
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te let-ters, " & tbNaam.Text & " !"
            raad1.Text = "knap, " & tbNaam.Text & " !  doe zo voort."
            raad2.Text = "mooi, " & tbNaam.Text & " !  lees de twee woor-den."
            raad3.Text = "fout, " & tbNaam.Text & ", " & "kijk goed naar het woord bo-ven-aan."
            '////////////////////////////////////////////////////////
            Panel1.Visible = True
            puz1x.Text = "kat"
            puz1.Text = "a"
            puz2.Text = "t"
            puz3.Text = "k"
            puz4.Text = ""
            '////////////////////////////////////////////'

        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te let-ters, " & tbNaam.Text & " !"
            raad1.Text = "bra-vo, " & tbNaam.Text & " !  doe zo voort."
            raad2.Text = "pri-ma, " & tbNaam.Text & " !  lees de twee woor-den."
            raad3.Text = "fout, " & tbNaam.Text & ", " & "kijk goed naar het woord bo-ven-aan."
            '/////////////////////////////////////////////////////////
            Panel1.Visible = True
            ' "poes" has four different letters, so this is the only round of the first four that
            ' fills puz4.
            puz1x.Text = "poes"
            puz1.Text = "e"
            puz2.Text = "p"
            puz3.Text = "s"
            puz4.Text = "o"
            '///////////////////////////////////

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te let-ters, " & tbNaam.Text & " !"
            raad1.Text = "flink zo, " & tbNaam.Text & " !  doe zo voort."
            raad2.Text = "fijn zo, " & tbNaam.Text & " !  lees de twee woor-den."
            raad3.Text = "fout, " & tbNaam.Text & ", " & "kijk goed naar het woord bo-ven-aan."
            '/////////////////////////////////////////////////////////
            Panel1.Visible = True
            puz1x.Text = "reep"
            puz1.Text = "e"
            puz2.Text = "r"
            puz3.Text = "p"
            puz4.Text = ""
            '///////////////////////////////////

            '///////////////////////////////////////////////////////////////
            '4-LETTERS !!!!
        ElseIf lbTel5.Text = "1+" Then
            ' Rounds 5 to 8 switch to Panel2. Here lb1a1 holds the reference word and lb1 to lb16
            ' are sixteen words to choose from.
            lbTel5.Text = "1"

            ' Unlike rounds 1 to 4, the error prompt raad3 in these rounds gives a hint about the
            ' order of the letters.
            raad0.Text = "woor-den  met  de-zelf-de  let-ters.  be-kijk  ze  goed, " & tbNaam.Text & " !"
            raad1.Text = "juist, " & tbNaam.Text & " !  lees de twee woor-den."
            raad2.Text = "goed, " & tbNaam.Text & " !  lees de twee woor-den."
            raad3.Text = "fout, " & tbNaam.Text & ", de laat-ste let-ter moet nu de eer-ste wor-den."
            Panel2.Visible = True
            lb1a1.Text = "raam"
            lb1.Text = "raap"
            lb2.Text = "pier"
            lb3.Text = "riep"
            lb4.Text = "noot"
            lb5.Text = "tien"
            lb6.Text = "neem"
            lb7.Text = "riek"
            lb8.Text = "maan"
            lb9.Text = "leer"
            lb10.Text = "meel"
            lb11.Text = "meer"
            lb12.Text = "maar"
            lb13.Text = "rood"
            lb14.Text = "raad"
            lb15.Text = "mier"
            lb16.Text = "geel"

        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            raad0.Text = "woor-den  met  de-zelf-de  let-ters.  be-kijk  ze  goed, " & tbNaam.Text & " !"
            raad1.Text = "knap, " & tbNaam.Text & " !  lees de twee woor-den."
            raad2.Text = "mooi, " & tbNaam.Text & " !  lees de twee woor-den."
            raad3.Text = "fout, " & tbNaam.Text & ", de laat-ste let-ter moet nu de eer-ste wor-den."
            Panel2.Visible = True
            ' In this round the reference word and all sixteen choices have three letters.
            lb1a1.Text = "lam"
            lb1.Text = "tel"
            lb2.Text = "tal"
            lb3.Text = "mal"
            lb4.Text = "met"
            lb5.Text = "mot"
            lb6.Text = "ken"
            lb7.Text = "kat"
            lb8.Text = "kun"
            lb9.Text = "lip"
            lb10.Text = "lap"
            lb11.Text = "pik"
            lb12.Text = "pak"
            lb13.Text = "som"
            lb14.Text = "dom"
            lb15.Text = "mug"
            lb16.Text = "lig"

        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            raad0.Text = "woor-den  met  de-zelf-de  let-ters.  be-kijk  ze  goed, " & tbNaam.Text & " !"
            raad1.Text = "bra-vo, " & tbNaam.Text & " !  lees de twee woor-den."
            raad2.Text = "pri-ma, " & tbNaam.Text & " !  lees de twee woor-den."
            raad3.Text = "fout, " & tbNaam.Text & ", de laat-ste let-ter moet nu de eer-ste wor-den."
            Panel2.Visible = True
            lb1a1.Text = "kuil"
            lb1.Text = "luim"
            lb2.Text = "roem"
            lb3.Text = "room"
            lb4.Text = "luik"
            lb5.Text = "nijl"
            lb6.Text = "loek"
            lb7.Text = "look"
            lb8.Text = "reuk"
            lb9.Text = "ruik"
            lb10.Text = "teug"
            lb11.Text = "deug"
            lb12.Text = "soep"
            lb13.Text = "saus"
            lb14.Text = "toer"
            lb15.Text = "doen"
            lb16.Text = "guit"

        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"
            raad0.Text = "woor-den  met  de-zelf-de  let-ters.  be-kijk  ze  goed, " & tbNaam.Text & " !"
            raad1.Text = "goed zo, " & tbNaam.Text & " !  lees de twee woor-den."
            raad2.Text = "fijn zo, " & tbNaam.Text & " !  lees de twee woor-den."
            raad3.Text = "fout, " & tbNaam.Text & ", de laat-ste let-ter moet nu de eer-ste wor-den."
            Panel2.Visible = True
            ' This list mixes three-letter and four-letter choices with the four-letter reference
            ' word.
            lb1a1.Text = "riep"
            lb1.Text = "geut"
            lb2.Text = "niet"
            lb3.Text = "nies"
            lb4.Text = "pier"
            lb5.Text = "tuig"
            lb6.Text = "tuil"
            lb7.Text = "moer"
            lb8.Text = "kip"
            lb9.Text = "lip"
            lb10.Text = "gil"
            lb11.Text = "gal"
            lb12.Text = "gum"
            lb13.Text = "gul"
            lb14.Text = "muil"
            lb15.Text = "meel"
            lb16.Text = "noot"

        End If

        ' The sound is chosen before the scoring stage below hides goedx and foutx. If the order
        ' were reversed, no sound would play. The correct-answer sound wins if both signals are
        ' visible, and nothing plays unless aan is visible.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"
        End If

        'goed-------------------------------------------------
        If goedx.Visible = True Then
            ' Hiding the signal straight away means each answer is counted only once, on the first
            ' tick after goedx appears. Without this, the score labels would be refreshed from
            ' GoedScore on every tick.
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False


            ' The labels are filled from whatever the score functions return.
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

            'Fout-------------------------------------------------------
        ElseIf foutx.Visible = True Then
            ' A wrong answer shows the error prompt raad3 and hides all goed feedback, so only one
            ' kind of response is visible.
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = True

            goed1.Visible = False
            goed2.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False

            ' This updates the same total labels as the correct branch, but the counter label
            ' refreshed here is lbFout.
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        End If

        'gelijkaardige-woorden-------------------------------------
        If goed1.Visible = True Then
            ' Only the first feedback control that is visible gets handled, so goed1 takes
            ' priority over goed2, over a filled answer slot, and over goed1a and goed2a.
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            klikX.Visible = True

            ' Timer2000 hides goed1 when it fires and switches itself off. Because of that, this
            ' branch stops matching once the delay has passed.
            Timer2000.Enabled = True

        ElseIf goed2.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            ' Timer4000 is armed here, as in the goed1a and goed2a branches, whereas the goed1
            ' branch uses Timer2000.
            Timer4000.Enabled = True
            klikX.Visible = True
            puz1y.Text = "" 'bevestiging van een gelijkaardige woord

        ElseIf puz1a.Text <> "" Or puz1b.Text <> "" Then 'geen gelijkaardige woorden
            ' This is reached only when goed1 and goed2 are both hidden and an answer slot holds
            ' text. In that case it shows the follow-up label puz1y.
            puz1y.Visible = True

        ElseIf goed1a.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            Timer4000.Enabled = True
            goed1a.Visible = True

        ElseIf goed2a.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            Timer4000.Enabled = True

        End If

        'gevolg van een antwoord ****************************************************************
        If fout1.Visible = True Or fout1a.Visible = True Then 'fout antwoord
            ' A visible error mark hides puz1y even if the feedback stage above has just shown it.
            puz1y.Visible = False
        ElseIf fout1.Visible = False And goed1.Visible = False And puz1a.Text <> "" _
            Or fout1.Visible = False And goed2.Visible = False And puz1a.Text <> "" _
            Or fout1.Visible = False And goed1.Visible = False And puz1b.Text <> "" _
            Or fout1.Visible = False And goed2.Visible = False And puz1b.Text <> "" Then 'goed antwoord
            ' And binds more tightly than Or, so the condition is four separate And-groups joined
            ' by Or. For example, with fout1 hidden, goed1 hidden and puz1a = "r", the first group
            ' is true and puz1y is shown.
            puz1y.Visible = True

        End If

        '-------------------------------------------------------------------------ZESNARIOS
        'Nr1___________________________________________________________________RAAM – MAAR – GEEL
        If lbTel1.Text = "5" Then
            ' The following chains compare exact text, so only the listed values change the target
            ' word, and any other value keeps the current word. The four chains are separate If
            ' statements, so a later chain overwrites puz1x if two labels match on the same tick.
            ' Each assignment is repeated on every tick while the label keeps that value.
            puz1x.Text = "maar"
        ElseIf lbTel1.Text = "15" Then
            puz1x.Text = "geel"
        ElseIf lbTel1.Text = "25" Then
            puz1x.Text = "maan"

        ElseIf lbTel1.Text = "35" Then
            puz1x.Text = "mier"
        ElseIf lbTel1.Text = "45" Then
            puz1x.Text = "noot"
        ElseIf lbTel1.Text = "55" Then
            puz1x.Text = "tien"

        ElseIf lbTel1.Text = "65" Then
            puz1x.Text = "raap"
        ElseIf lbTel1.Text = "75" Then
            puz1x.Text = "riek"
        ElseIf lbTel1.Text = "85" Then
            puz1x.Text = "rood"

        ElseIf lbTel1.Text = "95" Then
            puz1x.Text = "meel"
        End If


        'Nr2____________________________________________________________________KAT-LIG_KOM-MEL-TIK
        If lbTel2.Text = "4" Then
            ' This chain is keyed on values ending in 4 (4, 14 … 94), whereas the chains for
            ' lbTel1, lbTel3 and lbTel4 use values ending in 5.
            puz1x.Text = "tak"
        ElseIf lbTel2.Text = "14" Then
            puz1x.Text = "lig"
        ElseIf lbTel2.Text = "24" Then
            puz1x.Text = "som"

        ElseIf lbTel2.Text = "34" Then
            puz1x.Text = "lip"
        ElseIf lbTel2.Text = "44" Then
            puz1x.Text = "ken"
        ElseIf lbTel2.Text = "54" Then
            puz1x.Text = "mal"

        ElseIf lbTel2.Text = "64" Then
            puz1x.Text = "pik"
        ElseIf lbTel2.Text = "74" Then
            puz1x.Text = "mug"
        ElseIf lbTel2.Text = "84" Then
            puz1x.Text = "tel"

        ElseIf lbTel2.Text = "94" Then
            puz1x.Text = "los"
        End If


        'Nr3_____________________________________________________________UIL-ROOV_GAAT_ROEP-TOER
        If lbTel3.Text = "5" Then
            ' At "5" the target word moves from "poes" to "soep", the same letters in reverse
            ' order.
            puz1x.Text = "soep"
        ElseIf lbTel3.Text = "15" Then
            puz1x.Text = "luik"
        ElseIf lbTel3.Text = "25" Then
            puz1x.Text = "nijl"

        ElseIf lbTel3.Text = "35" Then
            puz1x.Text = "reuk"
        ElseIf lbTel3.Text = "45" Then
            puz1x.Text = "luim"
        ElseIf lbTel3.Text = "55" Then
            puz1x.Text = "roel"

        ElseIf lbTel3.Text = "65" Then
            puz1x.Text = "toer"
        ElseIf lbTel3.Text = "75" Then
            puz1x.Text = "guit"
        ElseIf lbTel3.Text = "85" Then
            puz1x.Text = "roem"

        ElseIf lbTel3.Text = "95" Then
            puz1x.Text = "teug"
        End If

        'Nr4______________________________________________________________PEER-REEP_LAAT_AAN-TOON
        If lbTel4.Text = "5" Then
            ' This chain mixes three-letter and four-letter target words, while its round starts
            ' with the four-letter word loaded above.
            puz1x.Text = "peer"
        ElseIf lbTel4.Text = "15" Then
            puz1x.Text = "rook"
        ElseIf lbTel4.Text = "25" Then
            puz1x.Text = "lat"

        ElseIf lbTel4.Text = "35" Then
            puz1x.Text = "tem"
        ElseIf lbTel4.Text = "45" Then
            puz1x.Text = "koel"
        ElseIf lbTel4.Text = "55" Then
            puz1x.Text = "luim"

        ElseIf lbTel4.Text = "65" Then
            puz1x.Text = "daar"
        ElseIf lbTel4.Text = "75" Then
            puz1x.Text = "pot"
        ElseIf lbTel4.Text = "85" Then
            puz1x.Text = "riep"

        ElseIf lbTel4.Text = "95" Then
            puz1x.Text = "keur"
        End If


    End Sub
    ''' <summary>
    ''' Runs once for each time Timer100_Tick arms it in the goed1 branch.
    ''' </summary>
    Private Sub Timer2000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2000.Tick
        ' Disabling first makes this a one-shot delay. Timer100_Tick enables it again only while
        ' goed1 is visible.
        Timer2000.Enabled = False 'klikX

        ' If goed1 has already been hidden by other code, the timer simply stops and nothing else
        ' changes.
        If goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
            klikX.Visible = False
            ' After goed1 is hidden, the next Timer100 tick no longer enters the goed1 branch. The
            ' instruction texts written here stay in place until a new round is loaded.
            puz1y.Text = tbNaam.Text & ", be-gin nu met de laat-ste let-ter van het woord."
            raad0.Text = tbNaam.Text & ", klik  op  de  juis-te  let-ters."

        End If
    End Sub

End Class
