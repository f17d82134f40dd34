Partial Class educyrono
    Inherits System.Windows.Forms.Form

End Class
