' The report: the saved results of the database that the settings file names, newest first.
Public Class Overzicht
    Inherits Form

    Friend WithEvents dgResultaten As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True}

    Private Sub Overzicht_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = "Rapport"
        Me.ClientSize = New Size(900, 500)
        Me.Controls.Add(dgResultaten)
        dgResultaten.DataSource = New ResultatenTableAdapter().GetData()
    End Sub
End Class
