Partial Class pv_tt_herhaling
    Inherits System.Windows.Forms.Form

End Class
