Partial Class twintigreeks
    Inherits System.Windows.Forms.Form

End Class
