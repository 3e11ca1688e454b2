Public Class AccountAutoInterest
End Class
