Partial Class MainDashboard
    Inherits System.Windows.Forms.Form

End Class
