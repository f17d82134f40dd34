Partial Class tienreeks

    Inherits System.Windows.Forms.Form

End Class
