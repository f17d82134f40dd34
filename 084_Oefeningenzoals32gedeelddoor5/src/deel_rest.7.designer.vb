Partial Class deel_rest
    Inherits System.Windows.Forms.Form

End Class
