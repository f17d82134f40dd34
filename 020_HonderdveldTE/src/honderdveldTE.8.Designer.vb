Partial Class honderdveldTE
    Inherits System.Windows.Forms.Form

End Class
