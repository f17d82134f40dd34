' Handles the tile clicks of a word-building exercise on the walvis form, where Label texts serve
' as step counters and decide whether a click is right. Clicking lb11a or lb12a checks the
' counters lbTel1 to lbTel9 in a fixed order, and the first one at a matching step moves on by
' one, fills a target label with a word and lights a "goed" marker. The voor and na handlers share
' the single counter lbTel10, which runs from "1" to "16" with a trailing "-" between halves, so
' each compound word needs its first half (voor) and then its second half (na), in that order. Any
' click that matches no state lights fout1a or fout1 together with foutx and changes no counter.
' The last handlers open and close the author panels and end the program.
Imports WMPLib
Imports System.Drawing.Printing
Partial Public Class walvis
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives a word to whichever exercise counter is at a step where lb11a is the right tile; the
    ''' branches are tried top to bottom, so if two counters both match, for example lbTel1 at "14"
    ''' and lbTel2 at "5", only the lbTel1 branch runs and the other must wait for a later click.
    ''' </summary>
    Private Sub lb11a_Click(sender As System.Object, e As System.EventArgs) Handles lb11a.Click
        ' Counters are compared as text, so a step is matched only when the label holds exactly
        ' "14", with no spaces and no numeric conversion. Example: "14" becomes "15", lb11a hides
        ' and lb4b shows "bal".
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' Hiding the clicked tile means it cannot be clicked again while hidden, so each
            ' successful branch uses up lb11a.
            lb11a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "bal"
            ' In every branch of both tile handlers, an odd-numbered target (lb1b, lb3b, lb5b,
            ' lb7b, lb9b) shows goed1a and hides goed2a, and an even-numbered target (lb2b, lb4b,
            ' lb6b, lb8b, lb10b) does the reverse. goedx is shown on every success.
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            lb11a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "vuur"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "pijn"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            lb11a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "doos"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            lb11a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "vat"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            lb11a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "doen"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lb11a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "maal"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True


        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            lb11a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "dier"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            lb11a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "heid"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            lb11a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "wit"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            lb11a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "speld"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "vlecht"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            lb11a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "komst"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True

        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "helm"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            lb11a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "weer"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "26"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "beeld"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "6"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "drank"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            lb11a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "vlek"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" Then
            lbTel7.Text = "26"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "storm"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "9"
            lb11a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "streek"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            ' lb5b gets "beeld" both here and under lbTel6 at "25", so the displayed word alone
            ' does not show which counter advanced.
            lbTel8.Text = "16"
            lb11a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "beeld"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "26" Then
            lbTel8.Text = "27"
            lb11a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "steen"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel9.Text = "4" Then
            lbTel9.Text = "5"
            lb11a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "straal"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel9.Text = "16" Then
            lbTel9.Text = "17"
            lb11a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "veld"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel9.Text = "24" Then
            lbTel9.Text = "25"
            lb11a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "kwast"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            ' The failure markers are shown but the goed markers are not hidden here, so both
            ' kinds can be visible at the same time.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Works like the lb11a handler but with its own table of counter steps and words. Example:
    ''' lbTel1 at "4" becomes "5" and lb4b shows "man", while lbTel1 at "14" misses every branch
    ''' here and shows the failure markers.
    ''' </summary>
    Private Sub lb12a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12a.Click
        ' lbTel1 and lbTel2 are tried first, so a match there hides every later counter's step for
        ' this click.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb12a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "man"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb12a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "doek"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            lb12a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "koud"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            lb12a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "pad"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lb12a.Visible = False
            lb10b.Visible = True
            lb10b.Text = "paar"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            lb12a.Visible = False
            lb6b.Visible = True
            lb6b.Text = "zak"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            lb12a.Visible = False
            lb7b.Visible = True
            lb7b.Text = "rek"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "vee"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            lb12a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "ziek"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            lb12a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "vink"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            lb12a.Visible = False
            lb9b.Visible = True
            lb9b.Text = "berg"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            lb12a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "punt"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            lb12a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "gang"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            lb12a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "bak"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            lb12a.Visible = False
            lb1b.Visible = True
            lb1b.Text = "les"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "4"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "struik"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            lb12a.Visible = False
            lb8b.Visible = True
            lb8b.Text = "fiets"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" Then
            lbTel7.Text = "24"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "druk"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True

        ElseIf lbTel8.Text = "5" Then
            lbTel8.Text = "6"
            lb12a.Visible = False
            lb5b.Visible = True
            lb5b.Text = "droom"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "14"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "blauw"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "23" Then
            lbTel8.Text = "24"
            lb12a.Visible = False
            lb3b.Visible = True
            lb3b.Text = "schoen"
            goed1a.Visible = True
            goed2a.Visible = False
            goedx.Visible = True
        ElseIf lbTel9.Text = "2" Then
            lbTel9.Text = "3"
            lb12a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "rust"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel9.Text = "14" Then
            lbTel9.Text = "15"
            lb12a.Visible = False
            lb4b.Visible = True
            lb4b.Text = "tocht"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel9.Text = "22" Then
            lbTel9.Text = "23"
            lb12a.Visible = False
            lb2b.Visible = True
            lb2b.Text = "plaats"
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' First half of a compound word for round 4. lbTel10 must read exactly "4", and success
    ''' changes it to "4-" so that only the matching second half (na13, "vis") is accepted next.
    ''' </summary>
    Private Sub voor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor1.Click
        If lbTel10.Text = "4" Then
            ' The "-" suffix marks that a first half is chosen. No voor handler compares against a
            ' value ending in "-", so any further voor click fails until the matching na handler
            ' runs.
            lbTel10.Text = "4-"
            voor1.Visible = False
            ' deel1 holds only the current first half and is overwritten each round. goed1 stays
            ' shown because these handlers never hide it.
            deel1.Text = "goud"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 1: from "1" this sets "1-" and shows "bad", which pairs with na9 ("kuip").
    ''' </summary>
    Private Sub voor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor2.Click
        If lbTel10.Text = "1" Then
            lbTel10.Text = "1-"
            voor2.Visible = False
            deel1.Text = "bad"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 12: from "12" this sets "12-" and shows "tel", which pairs with na12 ("raam").
    ''' </summary>
    Private Sub voor3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor3.Click
        If lbTel10.Text = "12" Then
            lbTel10.Text = "12-"
            voor3.Visible = False
            deel1.Text = "tel"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Round 8: "pot" pairs with na14 ("lood"). "pot" is also the second half given by na7 in round
    ''' 10.
    ''' </summary>
    Private Sub voor4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor4.Click
        If lbTel10.Text = "8" Then
            lbTel10.Text = "8-"
            voor4.Visible = False
            deel1.Text = "pot"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Round 11: "tand" pairs with na15 ("arts").
    ''' </summary>
    Private Sub voor5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor5.Click
        If lbTel10.Text = "11" Then
            lbTel10.Text = "11-"
            voor5.Visible = False
            deel1.Text = "tand"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 6: "stoom" pairs with na5 ("boot").
    ''' </summary>
    Private Sub voor6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor6.Click
        If lbTel10.Text = "6" Then
            lbTel10.Text = "6-"
            voor6.Visible = False
            deel1.Text = "stoom"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 5: "hang" pairs with na10 ("slot").
    ''' </summary>
    Private Sub voor7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor7.Click
        If lbTel10.Text = "5" Then
            lbTel10.Text = "5-"
            voor7.Visible = False
            deel1.Text = "hang"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 14: "vilt" pairs with na11 ("stift").
    ''' </summary>
    Private Sub voor8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor8.Click
        If lbTel10.Text = "14" Then
            lbTel10.Text = "14-"
            voor8.Visible = False
            deel1.Text = "vilt"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 15, the last: "wijn" pairs with na8 ("glas"), after which lbTel10 reads "16".
    ''' </summary>
    Private Sub voor9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor9.Click
        If lbTel10.Text = "15" Then
            lbTel10.Text = "15-"
            voor9.Visible = False
            deel1.Text = "wijn"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' No lbTel10 value makes this tile correct, so every click only shows the failure markers and
    ''' the tile stays visible.
    ''' </summary>
    Private Sub voor10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor10.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Round 3: "gloei" pairs with na3 ("lamp").
    ''' </summary>
    Private Sub voor11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor11.Click
        If lbTel10.Text = "3" Then
            lbTel10.Text = "3-"
            voor11.Visible = False
            deel1.Text = "gloei"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 2: "fruit" pairs with na2 ("taart").
    ''' </summary>
    Private Sub voor12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor12.Click
        If lbTel10.Text = "2" Then
            lbTel10.Text = "2-"
            voor12.Visible = False
            deel1.Text = "fruit"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 9: "schild" pairs with na6 ("pad").
    ''' </summary>
    Private Sub voor13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor13.Click
        If lbTel10.Text = "9" Then
            lbTel10.Text = "9-"
            voor13.Visible = False
            deel1.Text = "schild"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 10: "spaar" pairs with na7 ("pot").
    ''' </summary>
    Private Sub voor14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor14.Click
        If lbTel10.Text = "10" Then
            lbTel10.Text = "10-"
            voor14.Visible = False
            deel1.Text = "spaar"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 7: "kerk" pairs with na1 ("hof").
    ''' </summary>
    Private Sub voor15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor15.Click
        If lbTel10.Text = "7" Then
            lbTel10.Text = "7-"
            voor15.Visible = False
            deel1.Text = "kerk"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 13: "weeg" pairs with na4 ("schaal").
    ''' </summary>
    Private Sub voor16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor16.Click
        If lbTel10.Text = "13" Then
            lbTel10.Text = "13-"
            voor16.Visible = False
            deel1.Text = "weeg"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Second half for round 7. It accepts only "7-", which voor15 sets, and then moves lbTel10 on
    ''' to "8" so that round 8's first half (voor4) becomes the only accepted voor click.
    ''' </summary>
    Private Sub na1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na1.Click
        If lbTel10.Text = "7-" Then
            ' Dropping the "-" and adding one opens the next round. Clicking a na tile while
            ' lbTel10 has no "-" always fails, because every na handler looks for a value ending
            ' in "-".
            lbTel10.Text = "8"
            na1.Visible = False
            ' deel2 is overwritten each round, so deel1 and deel2 together show the current pair.
            ' Here "kerk" and "hof" appear side by side.
            deel2.Text = "hof"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 2: "2-" to "3", giving "fruit" plus "taart".
    ''' </summary>
    Private Sub na2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na2.Click
        If lbTel10.Text = "2-" Then
            lbTel10.Text = "3"
            na2.Visible = False
            deel2.Text = "taart"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 3: "3-" to "4", giving "gloei" plus "lamp".
    ''' </summary>
    Private Sub na3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na3.Click
        If lbTel10.Text = "3-" Then
            lbTel10.Text = "4"
            na3.Visible = False
            deel2.Text = "lamp"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 13: "13-" to "14", giving "weeg" plus "schaal".
    ''' </summary>
    Private Sub na4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na4.Click
        If lbTel10.Text = "13-" Then
            lbTel10.Text = "14"
            na4.Visible = False
            deel2.Text = "schaal"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 6: "6-" to "7", giving "stoom" plus "boot".
    ''' </summary>
    Private Sub na5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na5.Click
        If lbTel10.Text = "6-" Then
            lbTel10.Text = "7"
            na5.Visible = False
            deel2.Text = "boot"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Round 9: "9-" to "10", giving "schild" plus "pad".
    ''' </summary>
    Private Sub na6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na6.Click
        If lbTel10.Text = "9-" Then
            lbTel10.Text = "10"
            na6.Visible = False
            deel2.Text = "pad"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Round 10: "10-" to "11", giving "spaar" plus "pot".
    ''' </summary>
    Private Sub na7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na7.Click
        If lbTel10.Text = "10-" Then
            lbTel10.Text = "11"
            na7.Visible = False
            deel2.Text = "pot"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Round 15: "15-" to "16". No voor handler accepts "16", so after this every voor and na click
    ''' fails.
    ''' </summary>
    Private Sub na8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na8.Click
        If lbTel10.Text = "15-" Then
            lbTel10.Text = "16"
            na8.Visible = False
            deel2.Text = "glas"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Round 1: "1-" to "2", giving "bad" plus "kuip".
    ''' </summary>
    Private Sub na9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na9.Click
        If lbTel10.Text = "1-" Then
            lbTel10.Text = "2"
            na9.Visible = False
            deel2.Text = "kuip"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 5: "5-" to "6", giving "hang" plus "slot".
    ''' </summary>
    Private Sub na10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na10.Click
        If lbTel10.Text = "5-" Then
            lbTel10.Text = "6"
            na10.Visible = False
            deel2.Text = "slot"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Round 14: "14-" to "15", giving "vilt" plus "stift".
    ''' </summary>
    Private Sub na11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na11.Click
        If lbTel10.Text = "14-" Then
            lbTel10.Text = "15"
            na11.Visible = False
            deel2.Text = "stift"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Round 12: "12-" to "13", giving "tel" plus "raam".
    ''' </summary>
    Private Sub na12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na12.Click
        If lbTel10.Text = "12-" Then
            lbTel10.Text = "13"
            na12.Visible = False
            deel2.Text = "raam"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 4: "4-" to "5", giving "goud" plus "vis".
    ''' </summary>
    Private Sub na13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na13.Click
        If lbTel10.Text = "4-" Then
            lbTel10.Text = "5"
            na13.Visible = False
            deel2.Text = "vis"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 8: "8-" to "9", giving "pot" plus "lood".
    ''' </summary>
    Private Sub na14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na14.Click
        If lbTel10.Text = "8-" Then
            lbTel10.Text = "9"
            na14.Visible = False
            deel2.Text = "lood"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Round 11: "11-" to "12", giving "tand" plus "arts".
    ''' </summary>
    Private Sub na15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na15.Click
        If lbTel10.Text = "11-" Then
            lbTel10.Text = "12"
            na15.Visible = False
            deel2.Text = "arts"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Like voor10, this tile belongs to no round, so every click only shows the failure markers.
    ''' </summary>
    Private Sub na16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles na16.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    ''' <summary>
    ''' Shows the close button with the info and author panels, but only while naampanel or Panel1
    ''' is visible. When neither is shown, the menu click does nothing.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        Else
            ' Checked only when naampanel is hidden. Both branches give the same result, so either
            ' visible panel is enough.
            If Panel1.Visible = True Then
                btSluiten.Visible = True
                infopanel.Visible = True
                auteurspanel.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the three controls that the author menu shows. Both branches hide the same controls,
    ''' so the test on lbTel1 only decides whether anything happens at all.
    ''' </summary>
    Private Sub btSluiten_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        ' This is a string comparison, not a numeric one: "14" and "9" both sort at or above "1",
        ' and "0" falls to the next test. A text that sorts below "0", such as an empty one,
        ' leaves the panels shown.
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
    ''' <summary>
    ''' Serves both the menu item and the stop button. End stops the process at once, without
    ''' running the form's normal close sequence.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub

End Class
