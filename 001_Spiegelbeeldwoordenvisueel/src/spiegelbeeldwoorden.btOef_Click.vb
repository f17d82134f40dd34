' Starts one round of a letter-picking exercise when btOef is clicked. It writes a prompt that
' includes the name typed in tbNaam, hides the start controls and empties the answer labels
' puz1a–puz4a and puz1b–puz4b. It then looks up a word in fixed tables and shows it in puz1x, with
' its different letters spread in scrambled order over puz1 to puz4. The word is chosen by the
' texts of lbTel1 to lbTel4, which must already hold a value such as "11", "21" … "91" when the
' click happens. All four lookups write the same controls, so a later matching label overrides an
' earlier one.
Partial Public Class spiegelbeeldwoorden
    Inherits System.Windows.Forms.Form

    Private Sub btOef_Click(sender As Object, e As EventArgs) Handles btOef.Click
        ' The hyphens only split the displayed words into syllables and are not processed further;
        ' an empty tbNaam still yields the sentence, ending in ",  !".
        raad0.Text = "be-kijk het woord goed en klik dan op de juis-te let-ters, " & tbNaam.Text & " !"
        ' With btOef hidden, a round can't be restarted from this button until it is shown again;
        ' klikX and puz1y are hidden with it.
        btOef.Visible = False
        klikX.Visible = False
        puz1y.Visible = False
        ' The eight answer slots are emptied so letters from a previous round don't carry over.
        ' puz1x and puz1–puz4 are not cleared here, so if no lbTel label matches, the previous
        ' word and tiles stay on screen.
        puz1a.Text = ""
        puz2a.Text = ""
        puz3a.Text = ""
        puz4a.Text = ""
        puz1b.Text = ""
        puz2b.Text = ""
        puz3b.Text = ""
        puz4b.Text = ""

        'woord 1
        If lbTel1.Text = "11" Then
            ' The word 1 table is keyed by lbTel1. Each branch puts the whole word in puz1x and
            ' each different letter once in puz1–puz4, so "leeg" gives e, l, g with only three
            ' tiles.
            puz1x.Text = "leeg"
            puz1.Text = "e"
            puz2.Text = "l"
            puz3.Text = "g"
            ' puz4 is set to "" explicitly in three-tile branches so a fourth letter left by an
            ' earlier word does not stay visible.
            puz4.Text = ""
        ElseIf lbTel1.Text = "21" Then
            puz1x.Text = "naam"
            puz1.Text = "a"
            puz2.Text = "m"
            puz3.Text = "n"
            puz4.Text = ""
        ElseIf lbTel1.Text = "31" Then
            puz1x.Text = "riem"
            puz1.Text = "e"
            puz2.Text = "r"
            puz3.Text = "m"
            puz4.Text = "i"
        ElseIf lbTel1.Text = "41" Then
            puz1x.Text = "toon"
            puz1.Text = "o"
            puz2.Text = "n"
            puz3.Text = "t"
            puz4.Text = ""
        ElseIf lbTel1.Text = "51" Then
            puz1x.Text = "niet"
            puz1.Text = "i"
            puz2.Text = "t"
            puz3.Text = "e"
            puz4.Text = "n"
        ElseIf lbTel1.Text = "61" Then
            puz1x.Text = "paar"
            puz1.Text = "a"
            puz2.Text = "p"
            puz3.Text = "r"
            puz4.Text = ""
        ElseIf lbTel1.Text = "71" Then
            puz1x.Text = "kier"
            puz1.Text = "e"
            puz2.Text = "i"
            puz3.Text = "r"
            puz4.Text = "k"
        ElseIf lbTel1.Text = "81" Then
            puz1x.Text = "door"
            puz1.Text = "o"
            puz2.Text = "d"
            puz3.Text = "r"
            puz4.Text = ""
        ElseIf lbTel1.Text = "91" Then
            puz1x.Text = "leem"
            puz1.Text = "e"
            puz2.Text = "l"
            puz3.Text = "m"
            puz4.Text = ""
        End If

        'woord2
        If lbTel2.Text = "11" Then
            ' The word 2 table holds only three-letter words, so every branch empties puz4. A
            ' match here replaces what the word 1 table set: lbTel1 = "31" with lbTel2 = "11" ends
            ' with "gil", not "riem".
            puz1x.Text = "gil"
            puz1.Text = "i"
            puz2.Text = "l"
            puz3.Text = "g"
            puz4.Text = ""
        ElseIf lbTel2.Text = "21" Then
            puz1x.Text = "mos"
            puz1.Text = "o"
            puz2.Text = "s"
            puz3.Text = "m"
            puz4.Text = ""
        ElseIf lbTel2.Text = "31" Then
            puz1x.Text = "pil"
            puz1.Text = "i"
            puz2.Text = "p"
            puz3.Text = "l"
            puz4.Text = ""
        ElseIf lbTel2.Text = "41" Then
            puz1x.Text = "nek"
            puz1.Text = "e"
            puz2.Text = "n"
            puz3.Text = "k"
            puz4.Text = ""
        ElseIf lbTel2.Text = "51" Then
            puz1x.Text = "lam"
            puz1.Text = "a"
            puz2.Text = "l"
            puz3.Text = "m"
            puz4.Text = ""
        ElseIf lbTel2.Text = "61" Then
            puz1x.Text = "kip"
            puz1.Text = "i"
            puz2.Text = "k"
            puz3.Text = "p"
            puz4.Text = ""
        ElseIf lbTel2.Text = "71" Then
            puz1x.Text = "gum"
            puz1.Text = "u"
            puz2.Text = "g"
            puz3.Text = "m"
            puz4.Text = ""
        ElseIf lbTel2.Text = "81" Then
            puz1x.Text = "let"
            puz1.Text = "e"
            puz2.Text = "t"
            puz3.Text = "l"
            puz4.Text = ""
        ElseIf lbTel2.Text = "91" Then
            puz1x.Text = "sol"
            puz1.Text = "o"
            puz2.Text = "l"
            puz3.Text = "s"
            puz4.Text = ""
        End If

        'woord 3
        If lbTel3.Text = "11" Then
            ' The word 3 table is keyed by lbTel3; most of its words have four different letters,
            ' so puz4 gets a tile too.
            puz1x.Text = "kuil"
            puz1.Text = "i"
            puz2.Text = "l"
            puz3.Text = "k"
            puz4.Text = "u"
        ElseIf lbTel3.Text = "21" Then
            puz1x.Text = "lijn"
            ' "ij" is placed as one tile, so "lijn" splits into three tiles (ij, n, l) and puz4
            ' stays empty.
            puz1.Text = "ij"
            puz2.Text = "n"
            puz3.Text = "l"
            puz4.Text = ""
        ElseIf lbTel3.Text = "31" Then
            puz1x.Text = "keur"
            puz1.Text = "u"
            puz2.Text = "r"
            puz3.Text = "k"
            puz4.Text = "e"
        ElseIf lbTel3.Text = "41" Then
            puz1x.Text = "muil"
            puz1.Text = "i"
            puz2.Text = "l"
            puz3.Text = "m"
            puz4.Text = "u"
        ElseIf lbTel3.Text = "51" Then
            puz1x.Text = "loer"
            puz1.Text = "e"
            puz2.Text = "r"
            puz3.Text = "l"
            puz4.Text = "o"
        ElseIf lbTel3.Text = "61" Then
            puz1x.Text = "roet"
            puz1.Text = "o"
            puz2.Text = "r"
            puz3.Text = "t"
            puz4.Text = "e"
        ElseIf lbTel3.Text = "71" Then
            puz1x.Text = "tuig"
            puz1.Text = "u"
            puz2.Text = "g"
            puz3.Text = "t"
            puz4.Text = "i"
        ElseIf lbTel3.Text = "81" Then
            puz1x.Text = "moer"
            puz1.Text = "e"
            puz2.Text = "r"
            puz3.Text = "o"
            puz4.Text = "m"
        ElseIf lbTel3.Text = "91" Then
            puz1x.Text = "geut"
            puz1.Text = "u"
            puz2.Text = "g"
            puz3.Text = "t"
            puz4.Text = "e"
        End If

        'woord 4
        If lbTel4.Text = "11" Then
            ' The word 4 table is checked last, so its match wins over all tables above. If lbTel4
            ' holds a value not among "11" to "91" in steps of ten, the result of the earlier
            ' tables is kept.
            puz1x.Text = "koor"
            puz1.Text = "o"
            puz2.Text = "r"
            puz3.Text = "k"
            puz4.Text = ""
        ElseIf lbTel4.Text = "21" Then
            puz1x.Text = "tal"
            puz1.Text = "a"
            puz2.Text = "l"
            puz3.Text = "t"
            puz4.Text = ""
        ElseIf lbTel4.Text = "31" Then
            puz1x.Text = "met"
            puz1.Text = "e"
            puz2.Text = "m"
            puz3.Text = "t"
            puz4.Text = ""
        ElseIf lbTel4.Text = "41" Then
            puz1x.Text = "loek"
            puz1.Text = "o"
            puz2.Text = "l"
            puz3.Text = "e"
            puz4.Text = "k"
        ElseIf lbTel4.Text = "51" Then
            ' "muil" also appears in the word 3 table, but here its tiles come in another order:
            ' u, l, m, i instead of i, l, m, u.
            puz1x.Text = "muil"
            puz1.Text = "u"
            puz2.Text = "l"
            puz3.Text = "m"
            puz4.Text = "i"
        ElseIf lbTel4.Text = "61" Then
            puz1x.Text = "raad"
            puz1.Text = "a"
            puz2.Text = "r"
            puz3.Text = "d"
            puz4.Text = ""
        ElseIf lbTel4.Text = "71" Then
            puz1x.Text = "top"
            puz1.Text = "o"
            puz2.Text = "t"
            puz3.Text = "p"
            puz4.Text = ""
        ElseIf lbTel4.Text = "81" Then
            puz1x.Text = "pier"
            puz1.Text = "e"
            puz2.Text = "r"
            puz3.Text = "p"
            puz4.Text = "i"
        ElseIf lbTel4.Text = "91" Then
            ' Each comparison is an exact string match on the label text, so a value such as "91 "
            ' or "091" matches no branch.
            puz1x.Text = "reuk"
            puz1.Text = "u"
            puz2.Text = "r"
            puz3.Text = "k"
            puz4.Text = "e"
        End If
    End Sub

End Class
