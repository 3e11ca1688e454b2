Public Class MaturityList
End Class
