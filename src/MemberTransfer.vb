Public Class MemberTransfer
End Class
