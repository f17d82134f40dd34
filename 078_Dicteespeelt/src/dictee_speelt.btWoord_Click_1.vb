' Handles one click in a dictation form. It hides the earlier result labels and the button itself,
' writes an instruction addressed to the name typed in tbNaam, and then picks the word to show
' from the text of two counter labels, lbTel3 and lbTel4. Each counter is tested against 1, 11, 21
' and so on in steps of ten, so only every tenth count brings up a new word. The two If chains run
' one after the other, so the lbTel4 chain is applied last.
Partial Public Class dictee_speelt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hiding btWoord in this handler means it cannot be clicked again until it is made visible
    ''' again. The word on screen stays whatever the two chains below set.
    ''' </summary>
    Private Sub btWoord_Click_1(sender As Object, e As EventArgs) Handles btWoord.Click
        ' goed1, raad1, goed2 and raad2 are hidden before a new word is set, so none of them stays
        ' visible next to it.
        goed1.Visible = False
        raad1.Visible = False
        goed2.Visible = False
        raad2.Visible = False
        btWoord.Visible = False
        ' The + operator joins the two strings here. The name is used exactly as typed, so an
        ' empty tbNaam gives a message that starts with a comma.
        raad0.Text = tbNaam.Text + ", bekijk het woord goed en schrijf het zonder fouten."
        ' The counter is compared as text, so only exact strings match. "1" selects "klas" and
        ' "21" selects "stuk", while "2", " 1" or "01" match nothing and leave woord unchanged,
        ' including its visibility and earlier text.
        If lbTel3.Text = "1" Then
            woord.Visible = True
            woord.Text = "klas"
        ElseIf lbTel3.Text = "11" Then
            woord.Visible = True
            woord.Text = "slak"
        ElseIf lbTel3.Text = "21" Then
            woord.Visible = True
            woord.Text = "stuk"
        ElseIf lbTel3.Text = "31" Then
            woord.Visible = True
            woord.Text = "kust"
        ElseIf lbTel3.Text = "41" Then
            woord.Visible = True
            woord.Text = "knip"
        ElseIf lbTel3.Text = "51" Then
            woord.Visible = True
            woord.Text = "pink"
        ElseIf lbTel3.Text = "61" Then
            woord.Visible = True
            woord.Text = "vlok"
        ElseIf lbTel3.Text = "71" Then
            woord.Visible = True
            woord.Text = "volk"
        ElseIf lbTel3.Text = "81" Then
            woord.Visible = True
            woord.Text = "plus"
        ElseIf lbTel3.Text = "91" Then
            woord.Visible = True
            woord.Text = "spul"
        ElseIf lbTel3.Text = "101" Then
            woord.Visible = True
            woord.Text = "toets"
        ElseIf lbTel3.Text = "111" Then
            woord.Visible = True
            woord.Text = "stoet"
        ElseIf lbTel3.Text = "121" Then
            woord.Visible = True
            woord.Text = "eens"
        ElseIf lbTel3.Text = "131" Then
            woord.Visible = True
            woord.Text = "snee"
        ElseIf lbTel3.Text = "141" Then
            woord.Visible = True
            woord.Text = "niets"
        ElseIf lbTel3.Text = "151" Then
            woord.Visible = True
            woord.Text = "niest"
        ElseIf lbTel3.Text = "161" Then
            woord.Visible = True
            woord.Text = "trek"
        ElseIf lbTel3.Text = "171" Then
            woord.Visible = True
            woord.Text = "rekt"
        ElseIf lbTel3.Text = "181" Then
            woord.Visible = True
            woord.Text = "stoep"
        ElseIf lbTel3.Text = "191" Then
            woord.Visible = True
            woord.Text = "poets"
        ElseIf lbTel3.Text = "201" Then
            woord.Visible = True
            woord.Text = "speelt"
        ElseIf lbTel3.Text = "211" Then
            woord.Visible = True
            woord.Text = "spleet"
        ElseIf lbTel3.Text = "221" Then
            woord.Visible = True
            woord.Text = "plaats"
        ElseIf lbTel3.Text = "231" Then
            woord.Visible = True
            woord.Text = "slaapt"
        ElseIf lbTel3.Text = "241" Then
            woord.Visible = True
            woord.Text = "droom"
        ElseIf lbTel3.Text = "251" Then
            woord.Visible = True
            woord.Text = "moord"
        ElseIf lbTel3.Text = "261" Then
            woord.Visible = True
            woord.Text = "stronk"
        ElseIf lbTel3.Text = "271" Then
            woord.Visible = True
            woord.Text = "snorkt"
        ElseIf lbTel3.Text = "281" Then
            woord.Visible = True
            woord.Text = "palm"
        ElseIf lbTel3.Text = "291" Then
            woord.Visible = True
            woord.Text = "lamp"
        End If
        ' This chain does not depend on the first one. If lbTel3 is "1" and lbTel4 is "11", woord
        ' first becomes "klas" and then "stap", so lbTel4 decides whenever both counters hit a
        ' listed value.
        If lbTel4.Text = "1" Then
            woord.Visible = True
            woord.Text = "past"
        ElseIf lbTel4.Text = "11" Then
            woord.Visible = True
            woord.Text = "stap"
        ElseIf lbTel4.Text = "21" Then
            woord.Visible = True
            woord.Text = "spat"
        ElseIf lbTel4.Text = "31" Then
            woord.Visible = True
            woord.Text = "leest"
        ElseIf lbTel4.Text = "41" Then
            woord.Visible = True
            woord.Text = "steel"
        ElseIf lbTel4.Text = "51" Then
            woord.Visible = True
            woord.Text = "sleet"
        ElseIf lbTel4.Text = "61" Then
            woord.Visible = True
            woord.Text = "strook"
        ElseIf lbTel4.Text = "71" Then
            woord.Visible = True
            woord.Text = "koorts"
        ElseIf lbTel4.Text = "81" Then
            woord.Visible = True
            woord.Text = "kroost"
        ElseIf lbTel4.Text = "91" Then
            woord.Visible = True
            woord.Text = "angst"
        ElseIf lbTel4.Text = "101" Then
            woord.Visible = True
            woord.Text = "kerst"
        ElseIf lbTel4.Text = "111" Then
            woord.Visible = True
            woord.Text = "sterk"
        ElseIf lbTel4.Text = "121" Then
            woord.Visible = True
            woord.Text = "strek"
        ElseIf lbTel4.Text = "131" Then
            woord.Visible = True
            woord.Text = "slang"
        ElseIf lbTel4.Text = "141" Then
            woord.Visible = True
            woord.Text = "glans"
        ElseIf lbTel4.Text = "151" Then
            woord.Visible = True
            woord.Text = "langs"
        ElseIf lbTel4.Text = "161" Then
            woord.Visible = True
            woord.Text = "straat"
        ElseIf lbTel4.Text = "171" Then
            woord.Visible = True
            woord.Text = "staart"
        ElseIf lbTel4.Text = "181" Then
            woord.Visible = True
            woord.Text = "storm"
        ElseIf lbTel4.Text = "191" Then
            woord.Visible = True
            woord.Text = "morst"
        End If
    End Sub

End Class
