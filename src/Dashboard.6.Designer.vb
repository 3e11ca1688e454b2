Partial Class Dashboard
    Inherits System.Windows.Forms.Form


End Class
