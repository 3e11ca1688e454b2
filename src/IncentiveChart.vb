Public Class IncentiveChart
End Class
