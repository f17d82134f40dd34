Partial Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

End Class
