' Stand-in for the API server: the admin area's lookups the member screens need, borrowed until
' the admin area's file is merged (delete this file then).
Partial Public Class Actions
    <Action("GET_BRANCH_NAME")>
    Public Function BorrowedMembersBranchName(r As Req) As String
        Return Arr(ByCid("branches", r), "id", "name")
    End Function

    <Action("GET_STATE_NAME")>
    Public Function BorrowedMembersStateName(r As Req) As String
        Return Arr(ByCid("states", r), "id", "title")
    End Function

    <Action("GET_BANK_NAME")>
    Public Function BorrowedMembersBankName(r As Req) As String
        Return Arr(ByCid("banks", r), "id", "ac_no", "bank_name")
    End Function

    <Action("GET_RANK_NAME")>
    Public Function BorrowedMembersRankName(r As Req) As String
        Return Arr(ByCid("ranks", r), "id", "cid", "title", "incentive")
    End Function
End Class
