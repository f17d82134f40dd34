Partial Class splitsingen
    Inherits System.Windows.Forms.Form

End Class
