Partial Class pv_vt_rusten
    Inherits System.Windows.Forms.Form

End Class
