Partial Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

End Class
