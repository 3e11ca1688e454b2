' Stand-in for the API server: policies and their renewals (api-actions.md §4.10; INSERT_NEW_POLICY and
' UPDATE_POLICY_ENTRY of missing-screens.md). Tables `policies` (PDF policy_entry) and `policy_txns`
' (PDF policy_transactions, each row keeps the policy's id as policy_ref).
' Every policy row goes out with all the names the callers read it under (executive_code/agent_code,
' nominee_id_proof_no/nominee_id_proof_id, date/policy_date), and installment_due computed from the
' policy's date and collection type less the installments paid.
Partial Public Class Actions

    ' The fields a policy is written with (PolicyEntry / PolicyEdit send them).
    Private Shared ReadOnly PoliciesFields As String() = {
        "branch_name", "policy", "collection_type", "collection_amount", "installment_amt", "opening_amt",
        "interest", "maturity_amt", "maturity_duration", "member_code", "member_name", "ac_no", "address",
        "mobile", "phone", "nominee_name", "nominee_relation", "nominee_address", "nominee_ac_no",
        "nominee_id_proof", "nominee_id_proof_no", "executive_code", "agent_name", "agent_rank", "latefee"}

    <Action("GET_ALL_POLICIES_BY_CID")>
    <Action("GET_POLICY_MEMBER_LIST")>
    Public Function GetAllPoliciesByCid(r As Req) As String
        Return PoliciesList(ByCid("policies", r))
    End Function

    <Action("GET_ALL_POLICIES_BY_CID_MID")>
    Public Function GetAllPoliciesByCidMid(r As Req) As String
        Dim code = r("member_code").Trim()
        Return PoliciesList(ByCid("policies", r).Where(Function(x) Field(x, "member_code") = code))
    End Function

    <Action("GET_SINGLE_POLICY_INFO_BY_ID")>
    Public Function GetSinglePolicyInfoById(r As Req) As String
        Dim rows = ByCid("policies", r).Where(Function(x) Field(x, "id") = r("id")).ToList()
        If rows.Count = 0 Then Return "Failed"
        Return PoliciesList(rows)
    End Function

    <Action("GET_SINGLE_POLICY_INFO_BY_POL")>
    Public Function GetSinglePolicyInfoByPol(r As Req) As String
        Dim pol = r("policy_id").Trim()
        Dim rows = ByCid("policies", r).Where(Function(x) String.Equals(Field(x, "policy_id"), pol, StringComparison.OrdinalIgnoreCase)).ToList()
        If rows.Count = 0 Then Return "Failed"
        Return PoliciesList(rows)
    End Function

    <Action("INSERT_NEW_POLICY")>
    Public Function InsertNewPolicy(r As Req) As String
        If r("member_code").Trim() = "" OrElse r("member_name").Trim() = "" Then Return "Please enter the member's details"
        Dim row = NewRow(r, PoliciesFields)
        row("uid") = r("uid")
        If row("latefee").ToString() = "" Then row("latefee") = "0"
        If row("installment_amt").ToString() = "" Then row("installment_amt") = r("collection_amount")
        If row("collection_amount").ToString() = "" Then row("collection_amount") = r("installment_amt")
        row("approval") = "Pending"
        row("status") = "Active"
        row("date") = Today()
        row("time") = Clock()
        Dim total = PoliciesTotal(row)
        row("collection_days") = total.ToString(CultureInfo.InvariantCulture)
        row("installment_paid") = "0"
        row("installment_rest") = total.ToString(CultureInfo.InvariantCulture)
        row("installment_due") = "0"
        Db.Insert("policies", row)
        row("policy_id") = "POL" & Field(row, "id").PadLeft(5, "0"c)
        Db.Save()
        Return "Policy saved successfully. Policy id: " & Field(row, "policy_id")
    End Function

    <Action("UPDATE_POLICY_ENTRY")>
    Public Function UpdatePolicyEntry(r As Req) As String
        Dim row = ByCid("policies", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Policy not found"
        ' The branch stays the one the policy was opened in.
        For Each f In PoliciesFields
            If r.Body(f) IsNot Nothing AndAlso f <> "branch_name" Then row(f) = r(f)
        Next
        Dim total = PoliciesTotal(row)
        row("collection_days") = total.ToString(CultureInfo.InvariantCulture)
        row("installment_rest") = Math.Max(0, total - PoliciesNumber(Field(row, "installment_paid"))).ToString(CultureInfo.InvariantCulture)
        Db.Save()
        Return "Policy updated successfully"
    End Function

    <Action("UPDATE_POLICY_APPROVAL")>
    Public Function UpdatePolicyApproval(r As Req) As String
        Dim row = ByCid("policies", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Policy not found"
        row("approval") = r("approval")
        Db.Save()
        Return "Policy " & r("approval")
    End Function

    <Action("DELETE_POLICY_ENTRY")>
    Public Function DeletePolicyEntry(r As Req) As String
        Dim row = ByCid("policies", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Policy not found"
        Db.Rows("policies").Remove(row)
        Db.Save()
        Return "Policy deleted"
    End Function

    <Action("RENEW_TRANSACTION")>
    Public Function RenewTransaction(r As Req) As String
        Dim row = ByCid("policies", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Policy not found"
        Dim count As Integer
        If Not Integer.TryParse(r("installment_count").Trim(), count) OrElse count <= 0 Then Return "Please enter the number of installments"
        Dim rest = CInt(PoliciesNumber(Field(row, "installment_rest")))
        If count > rest Then Return "Only " & rest & " installments are left on this policy"
        Dim txn = NewRow(r, "policy_id", "policy", "member_code", "member_name", "member_phone", "executive_code",
                         "renewed_by", "collection_type", "collection_amt", "latefee", "payment_mode",
                         "diposit_account", "installment_count", "approval", "status")
        txn("policy_ref") = Field(row, "id")
        txn("date") = Today()
        txn("time") = Clock()
        Db.Insert("policy_txns", txn)
        row("installment_paid") = (CInt(PoliciesNumber(Field(row, "installment_paid"))) + count).ToString(CultureInfo.InvariantCulture)
        row("installment_rest") = (rest - count).ToString(CultureInfo.InvariantCulture)
        row("installment_due") = PoliciesDue(row).ToString(CultureInfo.InvariantCulture)
        ' The money goes to the company bank account chosen on the form.
        Dim bank = ByCid("banks", r).FirstOrDefault(Function(x) Field(x, "ac_no") = r("diposit_account") AndAlso r("diposit_account") <> "")
        If bank IsNot Nothing Then
            bank("balance") = (PoliciesNumber(Field(bank, "balance")) + PoliciesNumber(r("collection_amt"))).ToString(CultureInfo.InvariantCulture)
        End If
        Db.Save()
        Return "Success"
    End Function

    <Action("GET_POLICY_TRANSACTIONS")>
    Public Function GetPolicyTransactions(r As Req) As String
        Return Arr(ByCid("policy_txns", r).AsEnumerable().Reverse(), "id", "policy_ref", "policy", "policy_id", "member_code",
                   "member_name", "executive_code", "member_phone", "renewed_by", "collection_type", "collection_amt",
                   "latefee", "payment_mode", "diposit_account", "installment_count", "approval", "status", "date", "time")
    End Function

    ' ---- helpers ----

    ' The policies as the callers read them: every stored field, the aliases and the computed due.
    Private Function PoliciesList(rows As IEnumerable(Of JObject)) As String
        Dim result As New JArray()
        For Each row In rows
            Dim o As New JObject()
            For Each f In PoliciesFields.Concat({"id", "cid", "policy_id", "collection_days", "date", "time",
                                                 "installment_paid", "installment_rest", "approval", "status"})
                o(f) = Field(row, f)
            Next
            If Field(row, "agent_rank") = "" Then
                Dim agent = Db.Rows("members").FirstOrDefault(Function(m) Field(m, "cid") = Field(row, "cid") AndAlso
                    Field(m, "member_code") = Field(row, "executive_code") AndAlso Field(row, "executive_code") <> "")
                o("agent_rank") = Field(agent, "rank")
            End If
            If o("latefee").ToString() = "" Then o("latefee") = "0"
            o("agent_code") = o("executive_code").ToString()
            o("nominee_id_proof_id") = o("nominee_id_proof_no").ToString()
            o("policy_date") = o("date").ToString()
            o("installment_due") = PoliciesDue(row).ToString(CultureInfo.InvariantCulture)
            result.Add(o)
        Next
        Return result.ToString(Formatting.None)
    End Function

    ' The installments a policy runs: duration years ("2Y") × 12 (Monthly) or × 365 (Daily), else 1.
    Private Shared Function PoliciesTotal(row As JObject) As Integer
        Dim years = PoliciesNumber(Field(row, "maturity_duration").ToUpperInvariant().Replace("Y", ""))
        Select Case Field(row, "collection_type")
            Case "Monthly" : Return CInt(years * 12)
            Case "Daily" : Return CInt(years * 365)
            Case Else : Return 1
        End Select
    End Function

    ' Installments due today: those fallen due since the policy's date (the first on that date,
    ' then one a month or one a day) less those paid, never below 0 nor above the rest.
    Private Shared Function PoliciesDue(row As JObject) As Integer
        Dim start As DateTime
        If Not DateTime.TryParseExact(Field(row, "date"), "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, start) Then Return 0
        Dim today = DateTime.Today
        If today < start Then Return 0
        Dim fallen As Integer
        If Field(row, "collection_type") = "Monthly" Then
            fallen = (today.Year - start.Year) * 12 + today.Month - start.Month + If(today.Day >= start.Day, 1, 0)
        Else
            fallen = CInt((today - start).TotalDays) + 1
        End If
        fallen = Math.Min(fallen, PoliciesTotal(row))
        Dim due = fallen - CInt(PoliciesNumber(Field(row, "installment_paid")))
        Return Math.Max(0, Math.Min(due, CInt(PoliciesNumber(Field(row, "installment_rest")))))
    End Function

    ' A number stored as text (0 when empty or not a number).
    Private Shared Function PoliciesNumber(s As String) As Decimal
        Dim v As Decimal
        If Decimal.TryParse(If(s, "").Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, v) Then Return v
        Return 0
    End Function
End Class
