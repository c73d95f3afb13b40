Partial Class Schedule
    Inherits System.Windows.Forms.Form

End Class
