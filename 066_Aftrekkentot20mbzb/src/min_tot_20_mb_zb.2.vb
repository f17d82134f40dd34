Partial Public Class min_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

End Class
