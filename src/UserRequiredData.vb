' Nested data holder carrying available_share as a string value.
Imports Newtonsoft.Json.Linq

Partial Public Class MainDashboard
    Partial Public Class UserRequiredData
        Public Property available_share As String

    End Class
End Class
