Partial Public Class TplusT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the answer flags every 100 ms. goedx clears the wrong marks, foutx clears the praise
    ''' and the right marks; a goed1, goed2 or goed3 mark shows its praise and starts Timer3000,
    ''' whose tick shows the next sum.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick
        If goedx.Visible = True Then
            goedx.Visible = False : fout1.Visible = False : fout1a.Visible = False : fout1b.Visible = False : fout1c.Visible = False
        ElseIf foutx.Visible Then
            foutx.Visible = False : raad1.Visible = False : raad2.Visible = False : raad3.Visible = False
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : goed1a.Visible = False : goed2a.Visible = False : goed3a.Visible = False
            goed1b.Visible = False : goed2b.Visible = False : goed1c.Visible = False : goed2c.Visible = False
        End If
        If goed1.Visible = True Then
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False
            Timer3000.Enabled = True
        ElseIf goed2.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False
            Timer3000.Enabled = True
        ElseIf goed3.Visible = True Then
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = True
            Timer3000.Enabled = True
        End If
    End Sub

End Class
