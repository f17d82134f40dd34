Partial Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

End Class
