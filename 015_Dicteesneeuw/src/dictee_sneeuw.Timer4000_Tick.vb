' Runs a one-shot timer step on the form. It swaps the visible control woord for one of ten answer
' boxes, woord1 to woord10, chosen from the counter text in lbTel4, lbTel5 or lbTel6. The tick
' disables Timer4000 first, so it runs once per enable, and rebuilds the raad0 prompt from the
' tbNaam text. The counters are compared as strings against 1, 11, 21 and so on up to 191, and the
' box index cycles every ten steps, so counters 1 and 101 both open woord1. If woord is already
' hidden or no counter matches, only the prompt changes.
Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form

#Region "Timer"

    ''' <summary>
    ''' The branch is chosen from the counter labels as they read at the moment of the tick, so
    ''' their text must be set before the timer fires.
    ''' </summary>
    Private Sub Timer4000_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer4000.Tick
        ' Disabling the timer before any other work makes the tick one-shot: it does not fire
        ' again until re-enabled, even when no branch below runs.
        Timer4000.Enabled = False
        ' The prompt is rebuilt on every tick, including ticks where no branch matches; an empty
        ' tbNaam gives text that starts with a comma.
        raad0.Text() = tbNaam.Text & ", tik het woord zonder fouten in het vak."

        ' Each test needs woord visible and any one of the three counters to read exactly "1". The
        ' match is plain string equality, so "01" or " 1" is not taken. VB And and Or evaluate
        ' every operand, which is harmless here because the checks only read properties. Only the
        ' first matching branch runs.
        If (lbTel4.Text() = "1" And woord.Visible = True) Or (lbTel5.Text() = "1" And woord.Visible = True) Or (lbTel6.Text() = "1" And
            woord.Visible = True) Then
            ' Hiding woord makes every later tick skip all branches until woord is shown again,
            ' because each condition requires woord.Visible.
            woord.Visible = False
            ' The light yellow background marks the box now waiting for input, and its label nr1
            ' is shown with it.
            woord1.BackColor() = Color.LightYellow
            nr1.Visible = True
            woord1.Visible = True
            ' Focus goes to the shown box so typing lands there directly. A hidden control cannot
            ' take focus, so Visible has to be set before Focus.
            woord1.Focus()

        ElseIf (lbTel4.Text() = "11" And woord.Visible = True) Or (lbTel5.Text() = "11" And woord.Visible = True) Or (lbTel6.Text() = "11" And
             woord.Visible = True) Then
            woord.Visible = False
            woord2.BackColor() = Color.LightYellow
            nr2.Visible = True
            woord2.Visible = True
            woord2.Focus()

        ElseIf (lbTel4.Text() = "21" And woord.Visible = True) Or (lbTel5.Text() = "21" And woord.Visible = True) Or (lbTel6.Text() = "21" And
              woord.Visible = True) Then
            woord.Visible = False
            woord3.BackColor() = Color.LightYellow
            nr3.Visible = True
            woord3.Visible = True
            woord3.Focus()

        ElseIf (lbTel4.Text() = "31" And woord.Visible = True) Or (lbTel5.Text() = "31" And woord.Visible = True) Or (lbTel6.Text() = "31" And
              woord.Visible = True) Then
            woord.Visible = False
            woord4.BackColor() = Color.LightYellow
            nr4.Visible = True
            woord4.Visible = True
            woord4.Focus()

        ElseIf (lbTel4.Text() = "41" And woord.Visible = True) Or (lbTel5.Text() = "41" And woord.Visible = True) Or (lbTel6.Text() = "41" And
              woord.Visible = True) Then
            woord.Visible = False
            woord5.BackColor = Color.LightYellow
            nr5.Visible = True
            woord5.Visible = True
            woord5.Focus()

        ElseIf (lbTel4.Text() = "51" And woord.Visible = True) Or (lbTel5.Text() = "51" And woord.Visible = True) Or (lbTel6.Text() = "51" And
              woord.Visible = True) Then
            woord.Visible = False
            woord6.BackColor() = Color.LightYellow
            nr6.Visible = True
            woord6.Visible = True
            woord6.Focus()

        ElseIf (lbTel4.Text() = "61" And woord.Visible = True) Or (lbTel5.Text() = "61" And woord.Visible = True) Or (lbTel6.Text() = "61" And
              woord.Visible = True) Then
            woord.Visible = False
            woord7.BackColor() = Color.LightYellow
            nr7.Visible = True
            woord7.Visible = True
            woord7.Focus()

        ElseIf (lbTel4.Text() = "71" And woord.Visible = True) Or (lbTel5.Text() = "71" And woord.Visible = True) Or (lbTel6.Text() = "71" And
              woord.Visible = True) Then
            woord.Visible = False
            woord8.BackColor() = Color.LightYellow
            nr8.Visible = True
            woord8.Visible = True
            woord8.Focus()

        ElseIf (lbTel4.Text() = "81" And woord.Visible = True) Or (lbTel5.Text() = "81" And woord.Visible = True) Or (lbTel6.Text() = "81" And
              woord.Visible = True) Then
            woord.Visible = False
            woord9.BackColor() = Color.LightYellow
            nr9.Visible = True
            woord9.Visible = True
            woord9.Focus()

        ElseIf (lbTel4.Text() = "91" And woord.Visible = True) Or (lbTel5.Text() = "91" And woord.Visible = True) Or (lbTel6.Text() = "91" And
             woord.Visible = True) Then
            woord.Visible = False
            woord10.BackColor() = Color.LightYellow
            nr10.Visible = True
            woord10.Visible = True
            woord10.Focus()

        ElseIf (lbTel4.Text() = "101" And woord.Visible = True) Or (lbTel5.Text() = "101" And woord.Visible = True) Or (lbTel6.Text() = "101" And
             woord.Visible = True) Then
            ' From 101 on the mapping repeats: the box number is ((counter - 1) / 10) mod 10 + 1.
            ' For example, lbTel5 reading "131" gives (130 / 10) mod 10 + 1 = 4, which is the
            ' woord4 branch below.
            woord.Visible = False
            woord1.BackColor() = Color.LightYellow
            nr1.Visible = True
            woord1.Visible = True
            woord1.Focus()

        ElseIf (lbTel4.Text() = "111" And woord.Visible = True) Or (lbTel5.Text() = "111" And woord.Visible = True) Or (lbTel6.Text() = "111" And
             woord.Visible = True) Then
            woord.Visible = False
            woord2.BackColor() = Color.LightYellow
            nr2.Visible = True
            woord2.Visible = True
            woord2.Focus()

        ElseIf (lbTel4.Text() = "121" And woord.Visible = True) Or (lbTel5.Text() = "121" And woord.Visible = True) Or (lbTel6.Text() = "121" And
              woord.Visible = True) Then
            woord.Visible = False
            woord3.BackColor = Color.LightYellow
            nr3.Visible = True
            woord3.Visible = True
            woord3.Focus()

        ElseIf (lbTel4.Text() = "131" And woord.Visible = True) Or (lbTel5.Text() = "131" And woord.Visible = True) Or (lbTel6.Text() = "131" And
              woord.Visible = True) Then
            woord.Visible = False
            woord4.BackColor() = Color.LightYellow
            nr4.Visible = True
            woord4.Visible = True
            woord4.Focus()

        ElseIf (lbTel4.Text() = "141" And woord.Visible = True) Or (lbTel5.Text() = "141" And woord.Visible = True) Or (lbTel6.Text() = "141" And
              woord.Visible = True) Then
            woord.Visible = False
            woord5.BackColor() = Color.LightYellow
            nr5.Visible = True
            woord5.Visible = True
            woord5.Focus()

        ElseIf (lbTel4.Text() = "151" And woord.Visible = True) Or (lbTel5.Text() = "151" And woord.Visible = True) Or (lbTel6.Text() = "151" And
           woord.Visible = True) Then
            woord.Visible = False
            woord6.BackColor() = Color.LightYellow
            nr6.Visible = True
            woord6.Visible = True
            woord6.Focus()

        ElseIf (lbTel4.Text() = "161" And woord.Visible = True) Or (lbTel5.Text() = "161" And woord.Visible = True) Or (lbTel6.Text() = "161" And
           woord.Visible = True) Then
            woord.Visible = False
            woord7.BackColor() = Color.LightYellow
            nr7.Visible = True
            woord7.Visible = True
            woord7.Focus()

        ElseIf (lbTel4.Text() = "171" And woord.Visible = True) Or (lbTel5.Text() = "171" And woord.Visible = True) Or (lbTel6.Text() = "171" And
           woord.Visible = True) Then
            woord.Visible = False
            woord8.BackColor() = Color.LightYellow
            nr8.Visible = True
            woord8.Visible = True
            woord8.Focus()

        ElseIf (lbTel4.Text() = "181" And woord.Visible = True) Or (lbTel5.Text() = "181" And woord.Visible = True) Or (lbTel6.Text() = "181" And
           woord.Visible = True) Then
            woord.Visible = False
            woord9.BackColor() = Color.LightYellow
            nr9.Visible = True
            woord9.Visible = True
            woord9.Focus()

        ElseIf (lbTel4.Text() = "191" And woord.Visible = True) Or (lbTel5.Text() = "191" And woord.Visible = True) Or (lbTel6.Text() = "191" And
           woord.Visible = True) Then
            ' 191 is the last handled value. A counter of 201, or any value not ending in 1,
            ' matches no branch, which leaves woord visible and changes only the prompt.
            woord.Visible = False
            woord10.BackColor() = Color.LightYellow
            nr10.Visible = True
            woord10.Visible = True
            woord10.Focus()
        End If

    End Sub

#End Region

End Class
