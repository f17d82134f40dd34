Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

End Class
