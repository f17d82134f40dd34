Partial Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

End Class
