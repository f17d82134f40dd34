Partial Class persoonsvormen
    Inherits System.Windows.Forms.Form

End Class
