' Stand-in for the API server: minimal copies of other areas' lookups the account screens need
' (GET_BRANCH_NAME, GET_BANK_AC_NUMBERS of §4.2; GET_SINGLE_MEMBER_WITH_CODE,
' GET_SINGLE_EXECUTIVE_WITH_CODE of §4.4). Deleted at merge once the owners' versions are in.
Partial Public Class Actions

    <Action("GET_BRANCH_NAME")>
    Public Function AccountsBorrowedBranchName(r As Req) As String
        Return Arr(ByCid("branches", r), "id", "name")
    End Function

    <Action("GET_BANK_AC_NUMBERS")>
    Public Function AccountsBorrowedBankAcNumbers(r As Req) As String
        Return Arr(ByCid("banks", r), "id", "ac_no", "bank_name")
    End Function

    <Action("GET_SINGLE_MEMBER_WITH_CODE")>
    Public Function AccountsBorrowedSingleMember(r As Req) As String
        Dim rows = ByCid("members", r).Where(Function(x) Field(x, "member_code") <> "" AndAlso Field(x, "member_code") = r("member_code").Trim()).ToList()
        If rows.Count = 0 Then Return "Failed"
        Return Arr(rows, "name", "gurdian", "address", "dob", "age", "pin_code", "mobile", "phone", "nominee_name",
                   "nominee_address", "nominee_dob", "nominee_age", "nominee_mobile", "nominee_phone", "nominee_id_proof",
                   "nominee_id_proof_no", "nominee_relation", "intro_code", "state", "remarks", "photo", "signature")
    End Function

    <Action("GET_SINGLE_EXECUTIVE_WITH_CODE")>
    Public Function AccountsBorrowedSingleExecutive(r As Req) As String
        Dim rows = ByCid("members", r).Where(Function(x) Field(x, "member_code") <> "" AndAlso Field(x, "member_code") = r("member_code").Trim()).ToList()
        If rows.Count = 0 Then Return "Failed"
        Return Arr(rows, "name", "rank")
    End Function
End Class
