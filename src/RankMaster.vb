Public Class RankMaster
End Class
