' Checks a learner's typed answers in two text boxes, groep and T3, against a fixed script keyed
' on the texts of two counter labels, lbTel3 and lbTel6. Each keystroke raises TextChanged, and
' the handler looks up the current counter value. A matching entry advances that counter by one,
' tints the box LemonChiffon and shows the goed markers. A wrong non-empty entry tints the box
' LightSkyBlue, clears it and shows the fout markers. The boxes must be answered in order, because
' a correct groep answer moves the counter to the exact value that the matching T3 check waits
' for. Counter texts that are not listed leave both boxes inert.
Imports AxWMPLib.AxWindowsMediaPlayer
Imports System.Data.SqlServerCe
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every edit of groep, including the clear that the wrong-answer branches perform.
    ''' Only single-character answers are expected here, so any non-empty text other than the
    ''' expected digit is rejected at once. Clearing re-enters this handler with an empty text. That
    ''' text fails every test, because the right-answer branches need a digit and the wrong-answer
    ''' branches need a non-empty text, so the nested call does nothing.
    ''' </summary>
    Private Sub groep_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles groep.TextChanged
        ' The lbTel3 branches are tested before the lbTel6 branches, so if both labels held listed
        ' values, lbTel3's step would win. Example: lbTel3 is "5" and the user types 5, so the
        ' counter becomes "6", which is the value T3_TextChanged_1 waits for.
        If lbTel3.Text = "5" And groep.Text = "5" Then
            ' Moving the counter off "5" means later edits of groep no longer match either branch
            ' of this step, which hands the turn to T3.
            lbTel3.Text = "6"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            ' goed1a marks this box as answered correctly, while goedx is shown by every correct
            ' path in both handlers.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" And groep.Text <> "5" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            ' Setting Text raises TextChanged synchronously before this branch finishes, and that
            ' nested call sees an empty box and falls through.
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "15" And groep.Text = "6" Then
            lbTel3.Text = "16"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" And groep.Text <> "6" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "25" And groep.Text = "8" Then
            lbTel3.Text = "26"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" And groep.Text <> "8" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "35" And groep.Text = "7" Then
            lbTel3.Text = "36"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" And groep.Text <> "7" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "45" And groep.Text = "3" Then
            lbTel3.Text = "46"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" And groep.Text <> "3" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "57" And groep.Text = "4" Then
            lbTel3.Text = "58"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" And groep.Text <> "4" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "67" And groep.Text = "7" Then
            lbTel3.Text = "68"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" And groep.Text <> "7" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "77" And groep.Text = "5" Then
            lbTel3.Text = "78"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "77" And groep.Text <> "5" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "87" And groep.Text = "8" Then
            lbTel3.Text = "88"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "87" And groep.Text <> "8" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True

            '-----------------------------------------------------
        ElseIf lbTel6.Text = "5" And groep.Text = "3" Then
            lbTel6.Text = "6"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" And groep.Text <> "3" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "15" And groep.Text = "7" Then
            lbTel6.Text = "16"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" And groep.Text <> "7" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "25" And groep.Text = "4" Then
            lbTel6.Text = "26"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" And groep.Text <> "4" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "35" And groep.Text = "8" Then
            lbTel6.Text = "36"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "35" And groep.Text <> "8" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "47" And groep.Text = "8" Then
            lbTel6.Text = "48"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "47" And groep.Text <> "8" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "57" And groep.Text = "3" Then
            lbTel6.Text = "58"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "57" And groep.Text <> "3" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "67" And groep.Text = "7" Then
            lbTel6.Text = "68"
            'TRAP OPDRACHT
            groep.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "67" And groep.Text <> "7" And groep.Text <> "" Then
            groep.BackColor = Color.LightSkyBlue
            groep.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True


        End If
    End Sub

    ''' <summary>
    ''' Checks the second answer, which may have two digits, once groep has advanced a counter.
    ''' Because TextChanged fires per keystroke, each wrong-answer branch excludes the single digits
    ''' of the expected answer, so a partly typed two-digit answer is not rejected. Example: lbTel3
    ''' is "6" and the expected answer is "15". Typing 1 gives "1", which is excluded, and typing 5
    ''' then gives "15", which matches and sets lbTel3 to "7".
    ''' </summary>
    Private Sub T3_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T3.TextChanged
        ' In the lbTel3 block, each accepted T3 value is three times the groep digit accepted one
        ' step earlier: 5 gives 15, 6 gives 18, 8 gives 24, 7 gives 21, 3 gives 9 and 4 gives 12.
        If lbTel3.Text = "6" And T3.Text = "15" Then
            lbTel3.Text = "7"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" And T3.Text <> "1" And T3.Text <> "5" And T3.Text <> "" Then
            ' The clear raises TextChanged again, and because every wrong-answer branch requires a
            ' non-empty text, the nested call does nothing.
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "16" And T3.Text = "18" Then
            lbTel3.Text = "17"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" And T3.Text <> "1" And T3.Text <> "8" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "26" And T3.Text = "24" Then
            lbTel3.Text = "27"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" And T3.Text <> "2" And T3.Text <> "4" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "36" And T3.Text = "21" Then
            lbTel3.Text = "37"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" And T3.Text <> "2" And T3.Text <> "1" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "46" And T3.Text = "9" Then
            lbTel3.Text = "47"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" And T3.Text <> "9" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "58" And T3.Text = "12" Then
            lbTel3.Text = "59"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "58" And T3.Text <> "1" And T3.Text <> "2" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "68" And T3.Text = "21" Then
            lbTel3.Text = "69"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "68" And T3.Text <> "2" And T3.Text <> "1" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "78" And T3.Text = "15" Then
            lbTel3.Text = "79"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "78" And T3.Text <> "1" And T3.Text <> "5" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "88" And T3.Text = "24" Then
            lbTel3.Text = "90"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "88" And T3.Text <> "2" And T3.Text <> "4" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
            '-----------------------------------------------------
        ElseIf lbTel6.Text = "6" And T3.Text = "27" Then
            lbTel6.Text = "7"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" And T3.Text <> "2" And T3.Text <> "7" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "16" And T3.Text = "63" Then
            lbTel6.Text = "17"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" And T3.Text <> "6" And T3.Text <> "3" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "26" And T3.Text = "36" Then
            lbTel6.Text = "27"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" And T3.Text <> "3" And T3.Text <> "6" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "36" And T3.Text = "72" Then
            lbTel6.Text = "37"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "36" And T3.Text <> "7" And T3.Text <> "2" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "48" And T3.Text = "72" Then
            lbTel6.Text = "49"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "48" And T3.Text <> "7" And T3.Text <> "2" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "58" And T3.Text = "27" Then
            lbTel6.Text = "59"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "58" And T3.Text <> "2" And T3.Text <> "7" And T3.Text <> "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "68" And T3.Text = "63" Then
            lbTel6.Text = "69"
            'TRAP OPDRACHT
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "68" And T3.Text <> "6" And T3.Text <> "3" And T3.Text <> "" Then
            ' After "68" moves to "69", no branch in either handler matches, so both boxes ignore
            ' input until a counter label holds a listed value again.
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            'verkeerd
            fout1.Visible = True
            foutx.Visible = True


        End If
    End Sub

End Class
