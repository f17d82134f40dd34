Partial Public Class pv_vt_dansen
    Inherits System.Windows.Forms.Form

End Class
