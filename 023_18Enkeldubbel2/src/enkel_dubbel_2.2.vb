Partial Public Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form

End Class
