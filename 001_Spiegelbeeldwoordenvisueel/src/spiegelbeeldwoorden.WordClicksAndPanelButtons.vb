Partial Public Class spiegelbeeldwoorden
    Inherits System.Windows.Forms.Form


#Region "Lukraak"

    ''' <summary>
    ''' Every word-label handler in this region follows one scheme. Each branch compares one step
    ''' counter (lbTel5 to lbTel8) with a literal step number. On a match it writes the next number
    ''' into that counter, puts a word into one answer label, clears the clicked label and shows the
    ''' correct pictures. When no branch matches, the error pictures are shown. The literal a branch
    ''' tests is what makes this label the right choice at that step.
    ''' </summary>
    Private Sub lb1_Click(sender As Object, e As EventArgs) Handles lb1.Click
        'lukraak
        If lbTel5.Text = "7" Then
            'veld 7 open, woord voorspieglen   raap(paar)
            lbTel5.Text = "8"
            lb7a2.Text = "raap"
            ' Only Text is cleared. Visible and Enabled are left as they were, so the label can
            ' still raise Click and is still tested by the branches above.
            lb1.Text = ""   'hiermee wordt die lb mooi verwijderd
            ' Each correct branch shows exactly one of goed1a and goed2a and hides the other,
            ' while goedx is shown every time. The choice between goed1a and goed2a is fixed per
            ' branch, not derived from the step number.
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            'veld 9 open, woord voorspieglen   look(kool)
            lbTel5.Text = "19"
            ' lb8a2 is also written at other steps, for example by lb7_Click when lbTel5 is "8".
            ' Each write replaces the earlier word, so the label shows only the latest one.
            lb8a2.Text = "look"
            lb1.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            'veld 8 open, woord voorspieglen    tel (let)
            lbTel6.Text = "9"
            lb8a2.Text = "tel"
            lb1.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            'veld 10 open, woord voorspieglen   tam  (maat)
            lbTel6.Text = "15"
            lb4a2.Text = "tam"
            lb1.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            'veld 10 open, woord voorspieglen   luim (muil)
            lbTel7.Text = "5"
            lb4a2.Text = "luim"
            lb1.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            'veld 9 open, woord voorspieglen   keur (reuk)
            lbTel7.Text = "15"
            lb4a2.Text = "keur"
            lb1.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" Then
            'veld 7 open, woord voorspieglen  geut (tuig)
            lbTel8.Text = "6"
            lb5a2.Text = "geut"
            lb1.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" Then
            'veld 8 open, woord voorspieglen   poel (loep)
            lbTel8.Text = "17"
            lb6a2.Text = "poel"
            lb1.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            ' A wrong click changes no counter and no label text. The same step stays open and the
            ' pupil can try another word.
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb2_Click(sender As Object, e As EventArgs) Handles lb2.Click
        'loep
        If lbTel7.Text = "9" Then
            'veld 18 open, woord voorspieglen   roem (moer)
            lbTel7.Text = "10"
            lb9a2.Text = "roem"
            lb2.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" Then
            'veld 17 open, woord voorspieglen   niet (tein)
            lbTel8.Text = "10"
            lb9a2.Text = "niet"
            lb2.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb3_Click(sender As Object, e As EventArgs) Handles lb3.Click
        'kraan
        If lbTel5.Text = "11-" Then
            'veld 11 open, woord voorspieglen   peer (reep)
            lbTel5.Text = "12"
            lb1a2.Text = "peer"
            lb3.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            'veld 1 open, woord voorspieglen   mal  (lam)
            lbTel6.Text = "2"
            lb1a2.Text = "mal"
            lb3.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11-" Then
            'veld 11 open, woord voorspieglen   lik (kil)
            lbTel6.Text = "12"
            lb1a2.Text = "lik"
            lb3.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11-" Then
            'veld 11 open, woord voorspieglen   loep (peol)
            lbTel7.Text = "12"
            lb1a2.Text = "loep"
            lb3.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11-" Then
            'veld 11 open, woord voorspieglen   raam (maar)
            lbTel8.Text = "12"
            lb1a2.Text = "raam"
            lb3.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb4_Click(sender As Object, e As EventArgs) Handles lb4.Click
        'taan
        If lbTel5.Text = "5" Then
            'veld 5 open, woord voorspieglen    noot (toon)
            lbTel5.Text = "6"
            lb5a2.Text = "noot"
            lb4.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            'veld 10 open, woord voorspieglen   met (tem)
            lbTel6.Text = "11"
            lb10a2.Text = "met"
            lb4.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            'veld 8 open, woord voorspieglen    tom  (mot)
            lbTel6.Text = "18"
            lb7a2.Text = "tom"
            lb4.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" Then
            'veld 1 open, woord voorspieglen   luik (kiul)
            lbTel7.Text = "2"
            lb1a2.Text = "luik"
            lb4.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            'veld 1 open, woord voorspieglen   pier (reip)
            lbTel8.Text = "2"
            lb1a2.Text = "pier"
            lb4.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" Then
            'veld 8 open, woord voorspieglen    neem (meen)
            lbTel8.Text = "18"
            lb7a2.Text = "neem"
            lb4.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb5_Click(sender As Object, e As EventArgs) Handles lb5.Click
        'toren
        If lbTel5.Text = "6" Then
            'veld 6 open, woord voorspieglen   tien (neit)
            lbTel5.Text = "7"
            lb6a2.Text = "tien"
            lb5.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            'veld 9 open, woord voorspieglen   room  (moor)
            lbTel5.Text = "15"
            lb4a2.Text = "room"
            lb5.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            'veld 10 open, woord voorspieglen   nijl (lijn)
            lbTel7.Text = "11"
            lb10a2.Text = "nijl"
            lb5.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            'veld 11 open, woord voorspieglen   mijl (lijm)
            lbTel7.Text = "16"
            lb5a2.Text = "mijl"
            lb5.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" Then
            'veld 6 open, woord voorspieglen   tuig (giut)
            lbTel8.Text = "7"
            lb6a2.Text = "tuig"
            lb5.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb6_Click(sender As Object, e As EventArgs) Handles lb6.Click
        'loekpoon
        If lbTel5.Text = "20" Then
            'veld 10 open, woord voorspieglen  koop (pook)
            lbTel5.Text = "21"
            ' This is the last lbTel5 step. The counter now reads "21", which no handler tests, so
            ' every later word click takes the error branch until the counter is set again.
            lb10a2.Text = "koop"
            lb6.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            'veld 4 open, woord voorspieglen   ken (nek)
            lbTel6.Text = "5"
            lb4a2.Text = "ken"
            lb6.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            'veld 12 open, woord voorspieglen   fel (lef)
            lbTel6.Text = "13"
            lb2a2.Text = "fel"
            lb6.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            'veld 5 open, woord voorspieglen   loek (keol)
            lbTel7.Text = "6"
            lb5a2.Text = "loek"
            lb6.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            'veld 13 open, woord voorspieglen   rood(door)
            lbTel8.Text = "16"
            lb5a2.Text = "rood"
            lb6.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb7_Click(sender As Object, e As EventArgs) Handles lb7.Click
        If lbTel5.Text = "8" Then
            'veld 7 open, woord voorspieglen   riek (keir)
            lbTel5.Text = "9"
            lb8a2.Text = "riek"
            lb7.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            'veld 12 open, woord voorspieglen   rook (koor)
            lbTel5.Text = "13"
            lb2a2.Text = "rook"
            lb7.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            'veld 7 open, woord voorspieglen   kat  (tak)
            lbTel6.Text = "8"
            lb7a2.Text = "kat"
            lb7.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            'veld 19 open, woord voorspieglen   tor  (rot)
            lbTel6.Text = "20"
            lb9a2.Text = "tor"
            lb7.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then
            'veld 13 open, woord voorspieglen   muil (lium)
            lbTel7.Text = "13"
            lb2a2.Text = "muil"
            lb7.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" Then
            'veld 10 open, woord voorspieglen   moer (reom)
            lbTel8.Text = "11"
            lb10a2.Text = "moer"
            lb7.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb8_Click(sender As Object, e As EventArgs) Handles lb8.Click
        'krokan
        If lbTel5.Text = "3" Then
            'veld 3 open, woord voorspieglen   maan (naam)
            lbTel5.Text = "4"
            lb3a2.Text = "maan"
            lb8.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            'veld 3 open, woord voorspieglen   reuk (kuer)
            lbTel7.Text = "4"
            lb3a2.Text = "reuk"
            lb8.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            'veld 16 open, woord voorspieglen   geut (tueg)
            lbTel7.Text = "17"
            lb6a2.Text = "geut"
            lb8.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" Then
            'veld 4 open, woord voorspieglen   kip (pik)
            lbTel8.Text = "5"
            lb4a2.Text = "kip"
            lb8.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" Then
            'veld 18 open, woord voorspieglen   luik (kiul)
            lbTel8.Text = "19"
            lb8a2.Text = "luik"
            lb8.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb9_Click(sender As Object, e As EventArgs) Handles lb9.Click
        'drup
        If lbTel6.Text = "2" Then
            'veld 2 open, woord voorspieglen   lip (pil)
            lbTel6.Text = "3"
            lb2a2.Text = "lip"
            lb9.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            'veld 13 open, woord voorspieglen   lot (tol)
            lbTel6.Text = "14"
            lb3a2.Text = "lot"
            lb9.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            'veld 14 open, woord voorspieglen   tor (rot)
            lbTel8.Text = "15"
            lb4a2.Text = "tor"
            lb9.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb10_Click(sender As Object, e As EventArgs) Handles lb10.Click
        'zeem
        If lbTel5.Text = "10" Then
            'veld 7 open, woord voorspieglen   meel (leem)
            lbTel5.Text = "11"
            lb10a2.Text = "meel"
            lb10.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            'veld 11 open, woord voorspieglen   neem (meen)
            lbTel5.Text = "16"
            lb5a2.Text = "neem"
            lb10.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            'veld 16 open, woord voorspieglen   teug (guet)
            lbTel7.Text = "7"
            lb6a2.Text = "teug"
            lb10.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            'veld 13 open, woord voorspieglen   roel (leor)
            lbTel7.Text = "14"
            lb3a2.Text = "roel"
            lb10.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" Then
            'veld 7 open, woord voorspieglen   gil (lig)
            lbTel8.Text = "8"
            lb7a2.Text = "gil"
            lb10.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb11_Click(sender As Object, e As EventArgs) Handles lb11.Click
        'hark
        If lbTel6.Text = "6" Then
            'veld 6 open, woord voorspieglen   pik (kip)
            lbTel6.Text = "7"
            lb6a2.Text = "pik"
            lb11.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            'veld 11 open, woord voorspieglen   sol (los)
            lbTel6.Text = "16"
            lb5a2.Text = "sol"
            lb11.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            'veld 11 open, woord voorspieglen   tuig (giut)
            lbTel7.Text = "21"
            ' Last lbTel7 step. The counter becomes "21", a value no handler tests, so further
            ' clicks count as wrong.
            lb10a2.Text = "tuig"
            lb11.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" Then
            'veld 19 open, woord voorspieglen   sul (lus)
            lbTel8.Text = "20"
            lb9a2.Text = "sul"
            lb11.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb12_Click(sender As Object, e As EventArgs) Handles lb12.Click
        'laars
        If lbTel5.Text = "1" Then
            'veld 1 open, woord voorspieglen   maar (raam)
            lbTel5.Text = "2"
            lb1a2.Text = "maar"
            lb12.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            'veld 14 open, woord voorspieglen   maan (naam)
            lbTel5.Text = "17"
            lb6a2.Text = "maan"
            lb12.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            'veld 14 open, woord voorspieglen   sul (lus)
            lbTel6.Text = "17"
            lb6a2.Text = "sul"
            lb12.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" Then
            'veld 2 open, woord voorspieglen   soep (peos)
            lbTel7.Text = "3"
            lb2a2.Text = "soep"
            lb12.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            'veld 16 open, woord voorspieglen   poes (seop)
            lbTel7.Text = "18"
            lb7a2.Text = "poes"
            lb12.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" Then
            'veld 3 open, woord voorspieglen   gum (mug)
            lbTel8.Text = "4"
            lb3a2.Text = "gum"
            lb12.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            'veld 13 open, woord voorspieglen   lijm (mijl)
            lbTel8.Text = "14"
            lb3a2.Text = "lijm"
            lb12.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb13_Click(sender As Object, e As EventArgs) Handles lb13.Click
        If lbTel5.Text = "9" Then
            'veld 9 open, woord voorspieglen   rood (door)
            lbTel5.Text = "10"
            lb9a2.Text = "rood"
            lb13.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            'veld 13 open, woord voorspieglen   kier (reik)
            lbTel5.Text = "14"
            lb3a2.Text = "kier"
            lb13.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            'veld 3 open, woord voorspieglen   som (mos)
            lbTel6.Text = "4"
            lb3a2.Text = "som"
            lb13.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb14_Click(sender As Object, e As EventArgs) Handles lb14.Click
        'kermis
        If lbTel6.Text = "18" Then
            'veld 18 open, woord voorspieglen   rik(kir)
            lbTel6.Text = "19"
            lb8a2.Text = "rik"
            lb14.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            'veld 7 open, woord voorspieglen   toer (reot)
            lbTel7.Text = "8"
            lb7a2.Text = "toer"
            lb14.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            'veld 18 open, woord voorspieglen   kuil (liuk)
            lbTel7.Text = "19"
            lb8a2.Text = "kuil"
            lb14.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" Then
            'veld 8 open, woord voorspieglen   muil (lium)
            lbTel8.Text = "9"
            lb8a2.Text = "muil"
            lb14.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" Then
            'veld 20 open, woord voorspieglen   koop (pook)
            lbTel8.Text = "21"
            ' Last lbTel8 step. The counter becomes "21", a value no handler tests, so further
            ' clicks count as wrong.
            lb10a2.Text = "koop"
            lb14.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub


    Private Sub lb15_Click(sender As Object, e As EventArgs) Handles lb15.Click
        If lbTel5.Text = "4" Then
            'veld 4 open, woord voorspieglen   mier (reim)
            lbTel5.Text = "5"
            lb4a2.Text = "mier"
            lb15.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            'veld 17 open, woord voorspieglen   keel (leek)
            lbTel5.Text = "18"
            lb7a2.Text = "keel"
            lb15.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            'veld 5 open, woord voorspieglen   mug (gum)
            lbTel6.Text = "6"
            lb5a2.Text = "mug"
            lb15.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" Then
            'veld 12 open, woord voorspieglen   kil (lik)
            lbTel8.Text = "13"
            lb2a2.Text = "kil"
            lb15.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub

    Private Sub lb16_Click(sender As Object, e As EventArgs) Handles lb16.Click
        If lbTel5.Text = "2" Then
            'veld 2 open, woord voorspieglen   geel (leeg)
            lbTel5.Text = "3"
            lb2a2.Text = "geel"
            lb16.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            'veld 19 open, woord voorspieglen   pool (loop)
            lbTel5.Text = "20"
            lb9a2.Text = "pool"
            lb16.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            'veld 9 open, woord voorspieglen   lig (gil)
            lbTel6.Text = "10"
            lb9a2.Text = "lig"
            lb16.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            'veld 20 open, woord voorspieglen   tal (lat)
            lbTel6.Text = "21"
            ' Last lbTel6 step. After this the counter reads "21", which no handler tests, so
            ' further clicks count as wrong.
            lb10a2.Text = "tal"
            lb16.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" Then
            'veld 8 open, woord voorspieglen   guit(tiug)
            lbTel7.Text = "9"
            lb8a2.Text = "guit"
            lb16.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            'veld 10 open, woord voorspieglen   roet (teor)
            lbTel7.Text = "20"
            lb9a2.Text = "roet"
            lb16.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" Then
            'veld 2 open, woord voorspieglen   noot (toon)
            lbTel8.Text = "3"
            lb2a2.Text = "noot"
            lb16.Text = ""   'hiermee wordt die lb mooi verwijderd
            goed2a.Visible = True
            goed1a.Visible = False
            goedx.Visible = True
        Else
            fout1a.Visible = True    'item NIET correct
            foutx.Visible = True    'item NIET correct
        End If 'juist of fout geklikt ??
    End Sub


#End Region

    ''' <summary>
    ''' Shows the info panel, the author panel and their close button, but only while naampanel or
    ''' Panel1 is visible. With neither visible, the click changes nothing. Both branches set the
    ''' same three controls, so the order of the two tests has no effect on the result.
    ''' </summary>
    Private Sub mnAuteur_Click(sender As Object, e As EventArgs) Handles mnAuteur.Click
        'menustukken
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


    ''' <summary>
    ''' Hides the controls that mnAuteur_Click shows. Both branches hide the same button and the
    ''' same two panels. The value of lbTel1 only decides whether anything is hidden at all, not
    ''' what is hidden.
    ''' </summary>
    Private Sub btSluiten_Click_1(sender As Object, e As EventArgs) Handles btSluiten.Click
        ' lbTel1 is compared as a string, not as a number. "1", "5" and "12" all pass >= "1",
        ' while "0" sorts below "1" and reaches the second branch. Text such as "00" sorts below
        ' "1" but is not "0", so it matches neither branch and the three controls stay visible.
        If lbTel1.Text >= "1" Then
            btSluiten.Visible = False      'deze knop dient niet meer
            infopanel.Visible = False      'dit paneel dient niet meer
            auteurspanel.Visible = False      'dit paneel dient niet meer
        ElseIf lbTel1.Text = "0" Then 'als tellertje 0 dan zijn we in begin menu
            btSluiten.Visible = False      'deze knop dient niet meer
            infopanel.Visible = False      'dit paneel dient niet meer
            auteurspanel.Visible = False      'dit paneel dient niet meer
        End If
    End Sub
    Private Sub btSluit_Click(sender As Object, e As EventArgs) Handles btSluit.Click
        If tbNaam.Text <> "" And tbFam.Text <> "" Then
            naampanel.Visible = False
            lbEv2.Text = tbNaam.Text & " !"
            lbTel1.Text = "1+"
        Else
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub
    Private Sub btOK_Click(sender As Object, e As EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then tbFam.Focus()
    End Sub
    Private Sub webstek_Click(sender As Object, e As EventArgs) Handles webstek.Click, mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub
    Private Sub btAan_Click(sender As Object, e As EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub
    Private Sub btUit_Click(sender As Object, e As EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub
    Private Sub mnRapport_Click(sender As Object, e As EventArgs) Handles mnRapport.Click
        ProcessRapport.Start()
    End Sub
    Private Sub btCyronoStop_Click(sender As Object, e As EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub
End Class
