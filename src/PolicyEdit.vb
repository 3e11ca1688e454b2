Public Class PolicyEdit
    Public value As String
End Class
