Partial Public Class enkel_dubbel_1
    Inherits System.Windows.Forms.Form

End Class
