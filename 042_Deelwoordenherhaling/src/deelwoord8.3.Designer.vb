Partial Class deelwoord8
    Inherits System.Windows.Forms.Form

End Class
