Public Class PolicyEntry
End Class
