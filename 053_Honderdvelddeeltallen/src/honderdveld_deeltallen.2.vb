Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

End Class
