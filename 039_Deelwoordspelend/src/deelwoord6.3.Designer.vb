Partial Class deelwoord6
    Inherits System.Windows.Forms.Form

End Class
