Partial Public Class plus_min_10
    Inherits System.Windows.Forms.Form

End Class
