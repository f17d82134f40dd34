Partial Class walvis
    Inherits System.Windows.Forms.Form

End Class
