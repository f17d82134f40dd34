Partial Class productenveld_1
    Inherits System.Windows.Forms.Form

End Class
