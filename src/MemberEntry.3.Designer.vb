Partial Class MemberEntry
    Inherits System.Windows.Forms.Form

End Class
