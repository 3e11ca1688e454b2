Public Class APIStatus
End Class
