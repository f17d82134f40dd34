Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

End Class
