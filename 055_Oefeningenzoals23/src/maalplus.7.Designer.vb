Partial Class maalplus
    Inherits System.Windows.Forms.Form

End Class
