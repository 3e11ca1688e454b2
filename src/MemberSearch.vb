Public Class MemberSearch
End Class
