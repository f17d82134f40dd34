Partial Class delen_tot_20
    Inherits System.Windows.Forms.Form

End Class
