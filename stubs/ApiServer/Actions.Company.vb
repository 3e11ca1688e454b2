' Stand-in for the API server: company administration, masters and software users
' (api-actions.md §4.1 but GET_INTERESTS/UPDATE_INTERESTS, §4.2, §4.3).
Partial Public Class Actions

    ' ---- lookups other screens fill their combos from (§4.2) ----

    <Action("GET_BRANCH_NAME")>
    <Action("GET_SOFT_BRANCH_NAME")>
    Public Function GetBranchName(r As Req) As String
        Return Arr(ByCid("branches", r), "id", "name")
    End Function

    <Action("GET_STATE_NAME")>
    Public Function GetStateName(r As Req) As String
        Return Arr(ByCid("states", r).Where(Function(x) Field(x, "status") = "" OrElse Field(x, "status") = "Active"), "id", "title")
    End Function

    <Action("GET_BANK_NAME")>
    <Action("GET_BANK_AC_NUMBERS")>
    Public Function GetBankAcNumbers(r As Req) As String
        Return Arr(ByCid("banks", r), "id", "ac_no", "bank_name")
    End Function

    <Action("GET_RANK_NAME")>
    Public Function GetRankName(r As Req) As String
        Return Arr(ByCid("ranks", r), "id", "cid", "title", "incentive")
    End Function
End Class
