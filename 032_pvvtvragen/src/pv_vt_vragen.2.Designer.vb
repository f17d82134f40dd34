Partial Class pv_vt_vragen
    Inherits System.Windows.Forms.Form

End Class
