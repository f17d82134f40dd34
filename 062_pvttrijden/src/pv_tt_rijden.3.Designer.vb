Partial Class pv_tt_rijden
    Inherits System.Windows.Forms.Form

End Class
