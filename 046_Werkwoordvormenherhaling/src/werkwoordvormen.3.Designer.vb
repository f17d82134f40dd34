Partial Class werkwoordvormen
    Inherits System.Windows.Forms.Form

End Class
