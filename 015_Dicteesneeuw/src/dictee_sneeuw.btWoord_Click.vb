' Handles a click on btWoord by hiding several controls, showing the name typed in tbNaam in an
' instruction sentence in raad0, and choosing one word to show in woord. The word comes from three
' fixed lists keyed by the text of lbTel4, lbTel5 and lbTel6. Each text is compared as a string
' against 1, 11, 21 and so on up to 191. The three lists are checked one after another and do not
' exclude each other. When more than one label holds a matching value, the list checked later
' overwrites woord.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads lbTel4, lbTel5 and lbTel6 but changes none of them, so the same label values always
    ''' lead to the same word.
    ''' </summary>
    Private Sub btWoord_Click(sender As Object, e As EventArgs) Handles btWoord.Click
        ' These four controls are hidden before a new word is chosen, so none of them stays on
        ' screen from an earlier step.
        goed1a.Visible = False
        raad1.Visible = False
        goed2a.Visible = False
        raad2.Visible = False
        ' Hiding the button itself means it cannot receive another click until something makes it
        ' visible again.
        btWoord.Visible = False
        ' The text of tbNaam is joined to the fixed sentence with +; with an empty name the
        ' sentence simply starts with the comma.
        raad0.Text = tbNaam.Text + ", bekijk het woord goed en schrijf het zonder fouten."
        ' Each branch matches the whole label text exactly, so 21 selects kieuw while 2, 20 or 021
        ' select nothing. A value with no branch leaves woord with whatever Visible and Text it
        ' already had.
        If lbTel4.Text = "1" Then
            woord.Visible = True
            woord.Text = "leeuw"
        ElseIf lbTel4.Text = "11" Then
            woord.Visible = True
            woord.Text = "nieuws"
        ElseIf lbTel4.Text = "21" Then
            woord.Visible = True
            woord.Text = "kieuw"
        ElseIf lbTel4.Text = "31" Then
            woord.Visible = True
            woord.Text = "schreeuw"
        ElseIf lbTel4.Text = "41" Then
            woord.Visible = True
            woord.Text = "meeuw"
        ElseIf lbTel4.Text = "51" Then
            woord.Visible = True
            woord.Text = "nieuw"
        ElseIf lbTel4.Text = "61" Then
            woord.Visible = True
            woord.Text = "geeuw"
        ElseIf lbTel4.Text = "71" Then
            woord.Visible = True
            woord.Text = "spreeuw"
        ElseIf lbTel4.Text = "81" Then
            woord.Visible = True
            woord.Text = "duw"
        ElseIf lbTel4.Text = "91" Then
            woord.Visible = True
            woord.Text = "spuw"
        ElseIf lbTel4.Text = "101" Then
            woord.Visible = True
            woord.Text = "duwtje"
        ElseIf lbTel4.Text = "111" Then
            woord.Visible = True
            woord.Text = "opnieuw"
        ElseIf lbTel4.Text = "121" Then
            woord.Visible = True
            woord.Text = "zeemeeuw"
        ElseIf lbTel4.Text = "131" Then
            woord.Visible = True
            woord.Text = "ruwbouw"
        ElseIf lbTel4.Text = "141" Then
            woord.Visible = True
            woord.Text = "nieuwjaar"
        ElseIf lbTel4.Text = "151" Then
            woord.Visible = True
            woord.Text = "sneeuwman"
        ElseIf lbTel4.Text = "161" Then
            woord.Visible = True
            woord.Text = "geeuwde"
        ElseIf lbTel4.Text = "171" Then
            woord.Visible = True
            woord.Text = "sneeuwpret"
        ElseIf lbTel4.Text = "181" Then
            woord.Visible = True
            woord.Text = "nieuwtje"
        ElseIf lbTel4.Text = "191" Then
            woord.Visible = True
            woord.Text = "kieuwen"
        End If
        ' This chain is a separate If rather than an ElseIf of the one above. If lbTel4 and lbTel5
        ' both hold 1, woord first becomes leeuw and is then replaced by druif.
        If lbTel5.Text = "1" Then
            woord.Visible = True
            woord.Text = "druif"
        ElseIf lbTel5.Text = "11" Then
            woord.Visible = True
            woord.Text = "mooi"
        ElseIf lbTel5.Text = "21" Then
            woord.Visible = True
            woord.Text = "naait"
        ElseIf lbTel5.Text = "31" Then
            woord.Visible = True
            woord.Text = "roeit"
        ElseIf lbTel5.Text = "41" Then
            woord.Visible = True
            woord.Text = "schuin"
        ElseIf lbTel5.Text = "51" Then
            woord.Visible = True
            woord.Text = "pruim"
        ElseIf lbTel5.Text = "61" Then
            woord.Visible = True
            woord.Text = "gooit"
        ElseIf lbTel5.Text = "71" Then
            woord.Visible = True
            woord.Text = "sproeit"
        ElseIf lbTel5.Text = "81" Then
            woord.Visible = True
            woord.Text = "kraai"
        ElseIf lbTel5.Text = "91" Then
            woord.Visible = True
            woord.Text = "zwaait"
        ElseIf lbTel5.Text = "101" Then
            woord.Visible = True
            woord.Text = "moeial"
        ElseIf lbTel5.Text = "111" Then
            woord.Visible = True
            woord.Text = "zaaitijd"
        ElseIf lbTel5.Text = "121" Then
            woord.Visible = True
            woord.Text = "rijtuig"
        ElseIf lbTel5.Text = "131" Then
            woord.Visible = True
            woord.Text = "dooiweer"
        ElseIf lbTel5.Text = "141" Then
            woord.Visible = True
            woord.Text = "huisvuil"
        ElseIf lbTel5.Text = "151" Then
            woord.Visible = True
            woord.Text = "roeiboot"
        ElseIf lbTel5.Text = "161" Then
            woord.Visible = True
            woord.Text = "tuinman"
        ElseIf lbTel5.Text = "171" Then
            woord.Visible = True
            woord.Text = "mooiste"
        ElseIf lbTel5.Text = "181" Then
            woord.Visible = True
            woord.Text = "gooien"
        ElseIf lbTel5.Text = "191" Then
            woord.Visible = True
            woord.Text = "lawaai"
        End If

        ' Runs last, so a match here wins over both earlier lists. For example, lbTel5 = 31
        ' together with lbTel6 = 41 ends with schuw, not roeit.
        If lbTel6.Text = "1" Then
            woord.Visible = True
            woord.Text = "scheur"
        ElseIf lbTel6.Text = "11" Then
            woord.Visible = True
            woord.Text = "nieuws"
        ElseIf lbTel6.Text = "21" Then
            woord.Visible = True
            woord.Text = "dreun"
        ElseIf lbTel6.Text = "31" Then
            woord.Visible = True
            woord.Text = "schreeuw"
        ElseIf lbTel6.Text = "41" Then
            woord.Visible = True
            woord.Text = "schuw"
        ElseIf lbTel6.Text = "51" Then
            woord.Visible = True
            woord.Text = "fruit"
        ElseIf lbTel6.Text = "61" Then
            woord.Visible = True
            woord.Text = "thuis"
        ElseIf lbTel6.Text = "71" Then
            woord.Visible = True
            woord.Text = "leuk"
        ElseIf lbTel6.Text = "81" Then
            woord.Visible = True
            woord.Text = "buik"
        ElseIf lbTel6.Text = "91" Then
            woord.Visible = True
            woord.Text = "geur"
        ElseIf lbTel6.Text = "101" Then
            woord.Visible = True
            woord.Text = "sluwheid"
        ElseIf lbTel6.Text = "111" Then
            woord.Visible = True
            woord.Text = "wijsneus"
        ElseIf lbTel6.Text = "121" Then
            woord.Visible = True
            woord.Text = "sneeuwde"
        ElseIf lbTel6.Text = "131" Then
            woord.Visible = True
            woord.Text = "nieuwtje"
        ElseIf lbTel6.Text = "141" Then
            woord.Visible = True
            woord.Text = "geeuwen"
        ElseIf lbTel6.Text = "151" Then
            woord.Visible = True
            woord.Text = "huismus"
        ElseIf lbTel6.Text = "161" Then
            woord.Visible = True
            woord.Text = "neusbreuk"
        ElseIf lbTel6.Text = "171" Then
            woord.Visible = True
            woord.Text = "duwde"
        ElseIf lbTel6.Text = "181" Then
            woord.Visible = True
            woord.Text = "fluitje"
        ElseIf lbTel6.Text = "191" Then
            ' 191 is the largest key in all three chains. With 191 in lbTel6 the word is ruiker
            ' whatever the other two labels hold, and any higher value such as 201 matches no
            ' branch.
            woord.Visible = True
            woord.Text = "ruiker"
        End If
    End Sub
End Class
