Partial Class deelwoord1
    Inherits System.Windows.Forms.Form

End Class
