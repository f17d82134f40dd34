Partial Class deelwoord3
    Inherits System.Windows.Forms.Form

End Class
