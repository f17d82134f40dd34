Partial Class deelwoord4
    Inherits System.Windows.Forms.Form

End Class
