' Stand-in for the API server: lookups of other areas that the loan screens call, borrowed until
' their owners' versions are merged (members: GET_USER_INFO_WITH_M_CODE, GET_AGENT_INFO; admin:
' GET_BANK_NAME). Delete this file once those are in main.
Partial Public Class Actions

    <Action("GET_USER_INFO_WITH_M_CODE")>
    Public Function BorrowedLoansUserInfoWithMCode(r As Req) As String
        Dim rows = ByCid("members", r).Where(Function(m) Field(m, "member_code") = r("member_code")).ToList()
        If rows.Count = 0 Then Return "Failed"
        Return Arr(rows, "name", "gurdian", "address", "mobile", "phone", "nominee_name", "nominee_address",
                   "nominee_relation", "nominee_id_proof", "nominee_id_proof_no", "intro_code")
    End Function

    <Action("GET_AGENT_INFO")>
    Public Function BorrowedLoansAgentInfo(r As Req) As String
        Dim code = r("executive_code")
        Return Arr(ByCid("members", r).Where(Function(m) code <> "" AndAlso (Field(m, "member_code") = code OrElse Field(m, "executive_code") = code)), "name", "rank")
    End Function

    <Action("GET_BANK_NAME")>
    Public Function BorrowedLoansBankName(r As Req) As String
        Return Arr(ByCid("banks", r), "ac_no", "bank_name")
    End Function
End Class
