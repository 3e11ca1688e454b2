' Stand-in for the API server: loan types, personal loans with their EMI payments, and group
' loans with their members and EMI payments (api-actions.md §4.7, §4.8, §4.9). The server makes
' the loan ids (LN00001 for personal loans, GL00001 for group loans), the end dates and the due
' installment counts; an EMI payment advances the loan's paid and rest counters.
Partial Public Class Actions

    ' ---- §4.7 loan types ----

    <Action("ADD_LOAN_TYPE")>
    Public Function AddLoanType(r As Req) As String
        If r("title").Trim() = "" Then Return "Please enter the loan type's title."
        If LoansTypes(r, r("type")).Any(Function(x) Field(x, "title") = r("title")) Then Return "A " & r("type") & " loan type named " & r("title") & " already exists."
        Db.Insert("loan_types", NewRow(r, "title", "description", "interest", "type"))
        Return "Loan type saved."
    End Function

    ' The grid's spelling reads id, title, description and interest; the entry screens' spelling
    ' (sic) reads title; both get the same rows.
    <Action("GET_LOAN_TYPES")>
    <Action("GET_LOAN_TYEPES")>
    Public Function GetLoanTypes(r As Req) As String
        Return Arr(LoansTypes(r, r("type")), "id", "title", "description", "interest", "type")
    End Function

    <Action("GET_SINGLE_LOAN_INFO")>
    Public Function GetSingleLoanInfo(r As Req) As String
        Return Arr(LoansTypes(r, r("type")).Where(Function(x) Field(x, "title") = r("title")), "id", "title", "description", "interest", "type")
    End Function

    ' ---- §4.8 personal loans ----

    Private Shared ReadOnly LoansListFields As String() = {"id", "loan_id", "title", "member_code", "member_name", "amount",
        "interest", "emi", "installment_amount", "start_date", "end_date", "installment_total", "installment_paid",
        "installment_rest", "installment_due", "executive_code", "duration", "loan_type", "installment_type",
        "disbursement", "approval", "status", "date", "time"}

    Private Shared ReadOnly LoansSavedFields As String() = {"branch", "bid", "uid", "title", "member_name", "member_code",
        "total_collection", "installment_total", "installment_paid", "installment_rest", "installment_amount", "amount",
        "interest", "emi", "duration", "loan_type", "installment_type", "approval", "status", "executive_code", "start_date"}

    <Action("ADD_NEW_LOAN_ENTRY")>
    Public Function AddNewLoanEntry(r As Req) As String
        If Not ByCid("members", r).Any(Function(m) Field(m, "member_code") = r("member_code")) Then Return "No member with code " & r("member_code") & "."
        If LoansNumber(r("amount")) <= 0 Then Return "Please enter the loan amount."
        Dim row = NewRow(r, LoansSavedFields)
        row("installment_due") = r("installment_due")
        row("loan_id") = LoansNextId("loans", "loan_id", "LN")
        row("end_date") = LoansEndDate(r("start_date"), r("duration"))
        row("disbursement") = ""
        row("date") = Today()
        row("time") = Clock()
        Db.Insert("loans", row)
        Return "Loan saved. Loan ID: " & Field(row, "loan_id")
    End Function

    <Action("UPDATE_LOAN_ENTRY")>
    Public Function UpdateLoanEntry(r As Req) As String
        Dim row = LoansById("loans", r)
        If row Is Nothing Then Return "No such loan."
        If Field(row, "disbursement") = "Distributed" Then Return "A distributed loan can't be changed."
        For Each f In LoansSavedFields
            row(f) = r(f)
        Next
        row("approval") = "Pending"
        row("end_date") = LoansEndDate(r("start_date"), r("duration"))
        Db.Save()
        Return "Loan " & Field(row, "loan_id") & " updated; it waits for approval again."
    End Function

    <Action("GET_SINGLE_E_LOAN_INFO")>
    Public Function GetSingleELoanInfo(r As Req) As String
        Dim row = LoansById("loans", r)
        If row Is Nothing Then Return "Failed"
        Return Arr({row}, LoansListFields.Concat({"total_collection"}).ToArray())
    End Function

    <Action("GET_LOAN_LOAN_TXNS")>
    Public Function GetLoanLoanTxns(r As Req) As String
        Return Arr(ByCid("loans", r).Select(AddressOf LoansWithDue), LoansListFields)
    End Function

    <Action("GET_LOAN_LOAN_TXNS_BY_MID")>
    Public Function GetLoanLoanTxnsByMid(r As Req) As String
        If LoansUnknownMember(r) Then Return "Failed"
        Return Arr(ByCid("loans", r).Where(Function(x) Field(x, "member_code") = r("member_code")).Select(AddressOf LoansWithDue), LoansListFields)
    End Function

    ' Approved loans, distributed ones included (their disbursement says so).
    <Action("GET_LOAN_LOAN_TXNS_APPROVED")>
    Public Function GetLoanLoanTxnsApproved(r As Req) As String
        Return Arr(ByCid("loans", r).Where(Function(x) Field(x, "approval") = "Approved").Select(AddressOf LoansWithDue), LoansListFields)
    End Function

    <Action("GET_LOAN_LOAN_TXNS_BY_MID_APPROVED")>
    Public Function GetLoanLoanTxnsByMidApproved(r As Req) As String
        If LoansUnknownMember(r) Then Return "Failed"
        Return Arr(ByCid("loans", r).Where(Function(x) Field(x, "approval") = "Approved" AndAlso Field(x, "member_code") = r("member_code")).Select(AddressOf LoansWithDue), LoansListFields)
    End Function

    ' A search for a member code no member has fails, so the screen shows its own error message.
    Private Function LoansUnknownMember(r As Req) As Boolean
        Return Not ByCid("members", r).Any(Function(m) Field(m, "member_code") = r("member_code").Trim())
    End Function

    <Action("UPDATE_LOAN_APPROVAL")>
    Public Function UpdateLoanApproval(r As Req) As String
        Return LoansSetApproval("loans", r, "Loan")
    End Function

    <Action("LOAN_DISTRIBUTED")>
    Public Function LoanDistributed(r As Req) As String
        Return LoansDistribute("loans", r, "Loan")
    End Function

    <Action("DELETE_SINGLE_LOAN")>
    Public Function DeleteSingleLoan(r As Req) As String
        Dim row = LoansById("loans", r)
        If row Is Nothing Then Return "No such loan."
        If Field(row, "disbursement") = "Distributed" Then Return "A distributed loan can't be deleted."
        Db.Rows("loans").Remove(row)
        Db.Save()
        Return "Loan " & Field(row, "loan_id") & " deleted."
    End Function

    <Action("GET_SINGLE_EMI")>
    Public Function GetSingleEmi(r As Req) As String
        Dim row = LoansById("loans", r)
        If row Is Nothing Then Return "Failed"
        Return Arr({LoansWithDue(row)}, LoansListFields)
    End Function

    ' An unknown or not approved loan id answers Failed ("No loan found!").
    <Action("GET_SINGLE_EMI_HTTP_BY_LOAN_ID")>
    Public Function GetSingleEmiByLoanId(r As Req) As String
        Dim row = ByCid("loans", r).FirstOrDefault(Function(x) Field(x, "loan_id") = r("loan_id").Trim() AndAlso Field(x, "approval") = "Approved")
        If row Is Nothing Then Return "Failed"
        Return Arr({LoansWithDue(row)}, LoansListFields)
    End Function

    <Action("INSERT_LOAN_EMI_PAYMENT")>
    Public Function InsertLoanEmiPayment(r As Req) As String
        Dim loan = ByCid("loans", r).FirstOrDefault(Function(x) Field(x, "loan_id") = r("loan_id"))
        If loan Is Nothing Then Return "No loan with ID " & r("loan_id") & "."
        If Field(loan, "approval") <> "Approved" Then Return "Loan " & r("loan_id") & " is not approved."
        Dim n As Integer
        If Not Integer.TryParse(r("installments").Trim(), n) OrElse n <= 0 Then Return "Please enter the number of installments to pay."
        Dim paid = CInt(LoansNumber(Field(loan, "installment_paid")))
        Dim rest = CInt(LoansNumber(Field(loan, "installment_rest")))
        If n > rest Then Return "Only " & rest & " installment(s) are left on loan " & r("loan_id") & "."
        Dim emi = NewRow(r, "uid", "loan_id", "member_code", "member_name", "executive_code", "installments", "amount", "emi",
                         "interest", "installment_type", "paymode", "received", "approval", "status")
        emi("total_pid") = r("amount")
        emi("date") = Today()
        emi("time") = Clock()
        loan("installment_paid") = (paid + n).ToString(CultureInfo.InvariantCulture)
        loan("installment_rest") = (rest - n).ToString(CultureInfo.InvariantCulture)
        loan("installment_due") = Math.Max(0, CInt(LoansNumber(Field(loan, "installment_due"))) - n).ToString(CultureInfo.InvariantCulture)
        Db.Insert("loan_emis", emi)
        Return "EMI payment saved: " & n & " installment(s), " & r("amount") & ", on loan " & r("loan_id") & "."
    End Function

    Private Shared ReadOnly LoansLedgerFields As String() = {"id", "loan_id", "member_code", "member_name", "executive_code",
        "installments", "emi", "total_pid", "paymode", "received", "date", "time"}

    <Action("GET_LOAN_C_TRANSACTIONS")>
    Public Function GetLoanCTransactions(r As Req) As String
        Return Arr(ByCid("loan_emis", r).AsEnumerable().Reverse(), LoansLedgerFields)
    End Function

    ' The action key is the client's function name (sic).
    <Action("getloan_transactionsTableByLID")>
    Public Function GetLoanTransactionsByLid(r As Req) As String
        ' An unknown loan id fails, so the screen shows its own error message.
        If Not ByCid("loans", r).Concat(ByCid("loan_emis", r)).Any(Function(x) Field(x, "loan_id") = r("loan_id").Trim()) Then Return "Failed"
        Return Arr(ByCid("loan_emis", r).Where(Function(x) Field(x, "loan_id") = r("loan_id").Trim()).Reverse(), LoansLedgerFields)
    End Function

    ' ---- §4.9 group loans ----

    Private Shared ReadOnly LoansGroupFields As String() = {"id", "loan_id", "branch", "group_name", "group_code", "group_capacity",
        "loan_type", "interest", "installment_type", "loan_amount", "loan_for", "loan_interest", "disbursement",
        "total_discloser", "group_emi", "per_user_emi", "per_user_loan", "due_installments", "date", "time", "approval", "status"}

    <Action("ADD_LOAN_GROUP")>
    Public Function AddLoanGroup(r As Req) As String
        If r("group_code").Trim() = "" Then Return "Please enter the group code."
        If LoansNumber(r("group_capacity")) <= 0 Then Return "Please enter the group capacity."
        If LoansNumber(r("loan_amount")) <= 0 Then Return "Please enter the loan amount."
        If LoansGroup(r, r("group_code")) IsNot Nothing Then Return "Group code " & r("group_code") & " is already used."
        Dim row = NewRow(r, "uid", "branch", "group_name", "group_code", "group_capacity", "loan_type", "interest", "installment_type",
                         "loan_amount", "loan_for", "loan_interest", "total_discloser", "group_emi", "per_user_emi", "per_user_loan",
                         "approval", "status")
        row("loan_id") = LoansNextId("groups", "loan_id", "GL")
        row("disbursement") = ""
        row("date") = Today()
        row("time") = Clock()
        Db.Insert("groups", row)
        Return "Group loan saved. Loan ID: " & Field(row, "loan_id") & ", group code: " & Field(row, "group_code") & "."
    End Function

    <Action("GET_LOAN_GROUPS")>
    Public Function GetLoanGroups(r As Req) As String
        Return Arr(ByCid("groups", r), LoansGroupFields)
    End Function

    <Action("GROUP_LOAN_APPROVAL")>
    Public Function GroupLoanApproval(r As Req) As String
        Return LoansSetApproval("groups", r, "Group loan")
    End Function

    <Action("UPDATE_DIST_GROUP_LOAN")>
    Public Function UpdateDistGroupLoan(r As Req) As String
        Return LoansDistribute("groups", r, "Group loan")
    End Function

    <Action("DELETE_GROUP_LOAN")>
    Public Function DeleteGroupLoan(r As Req) As String
        Dim row = LoansById("groups", r)
        If row Is Nothing Then Return "No such group loan."
        If Field(row, "disbursement") = "Distributed" Then Return "A distributed group loan can't be deleted."
        Db.Rows("groups").Remove(row)
        Db.Rows("group_members").RemoveAll(Function(m) Field(m, "cid") = r("cid") AndAlso Field(m, "group_code") = Field(row, "group_code"))
        Db.Save()
        Return "Group loan " & Field(row, "group_code") & " deleted."
    End Function

    ' The box takes the group code, or the loan id the save reported.
    <Action("GET_GROUP_LOAN_INFO")>
    Public Function GetGroupLoanInfo(r As Req) As String
        Dim g = LoansGroup(r, r("group_code"))
        Return Arr(If(g Is Nothing, New JObject() {}, {g}), LoansGroupFields)
    End Function

    <Action("ADD_LOAN_GROUP_MEMBER")>
    Public Function AddLoanGroupMember(r As Req) As String
        Dim g = LoansGroup(r, r("group_code"))
        If g Is Nothing Then Return "No group with code " & r("group_code") & "."
        If r("member_code").Trim() = "" OrElse r("name").Trim() = "" Then Return "Please look up the member first."
        Dim members = LoansGroupMembers(r, Field(g, "group_code"))
        If members.Any(Function(m) Field(m, "member_code") = r("member_code")) Then Return "Member " & r("member_code") & " is already in this group."
        If members.Count >= LoansNumber(Field(g, "group_capacity")) Then Return "The group is full (" & Field(g, "group_capacity") & " members)."
        Dim row = NewRow(r, "member_code", "name", "phone", "gurdian", "approval", "status")
        row("group_code") = Field(g, "group_code")
        row("date") = Today()
        row("time") = Clock()
        Db.Insert("group_members", row)
        Return "Member " & r("member_code") & " added to group " & Field(g, "group_code") & "."
    End Function

    <Action("GET_GROUP_MEMBERS")>
    Public Function GetGroupMembers(r As Req) As String
        Return Arr(LoansGroupMembers(r, r("group_code")), "id", "group_code", "member_code", "name", "phone", "gurdian", "date", "time", "approval", "status")
    End Function

    <Action("DELETE_GROUP_MEMBER")>
    Public Function DeleteGroupMember(r As Req) As String
        Dim row = LoansById("group_members", r)
        If row Is Nothing Then Return "No such group member."
        Db.Rows("group_members").Remove(row)
        Db.Save()
        Return "Member " & Field(row, "member_code") & " removed from group " & Field(row, "group_code") & "."
    End Function

    <Action("GET_GROUP_EMI")>
    Public Function GetGroupEmi(r As Req) As String
        Dim g = LoansById("groups", r)
        If g Is Nothing Then Return "Failed"
        Return Arr({LoansGroupWithDue(r, g)}, LoansGroupFields)
    End Function

    ' Takes the loan id, the row id or the group code; Failed ("No loan found!") when none matches.
    <Action("GET_GROUP_EMI_HTTP_BY_LOAN_ID")>
    Public Function GetGroupEmiByLoanId(r As Req) As String
        Dim v = r("loan_id").Trim()
        Dim g = ByCid("groups", r).FirstOrDefault(Function(x) v <> "" AndAlso (Field(x, "loan_id") = v OrElse Field(x, "id") = v OrElse Field(x, "group_code") = v))
        If g Is Nothing Then Return "Failed"
        Return Arr({LoansGroupWithDue(r, g)}, LoansGroupFields)
    End Function

    <Action("INSERT_GROUP_LOAN_EMI_PAYMENT")>
    Public Function InsertGroupLoanEmiPayment(r As Req) As String
        Dim g = LoansGroup(r, r("group_code"))
        If g Is Nothing Then Return "No group with code " & r("group_code") & "."
        If Field(g, "approval") <> "Approved" Then Return "Group loan " & r("group_code") & " is not approved."
        Dim n As Integer
        If Not Integer.TryParse(r("installments").Trim(), n) OrElse n <= 0 Then Return "Please enter the number of installments to pay."
        Dim rest = LoansGroupTotal(g) - LoansGroupPaid(r, Field(g, "group_code"))
        If n > rest Then Return "Only " & rest & " installment(s) are left on group " & r("group_code") & "."
        Dim row = NewRow(r, "uid", "group_code", "installments", "amount", "installment_type", "paymode", "received", "interest", "emi", "approval", "status")
        row("date") = Today()
        row("time") = Clock()
        Db.Insert("group_emis", row)
        Return "Group EMI payment saved: " & n & " installment(s), " & r("amount") & ", for group " & r("group_code") & "."
    End Function

    ' ---- helpers ----

    Private Function LoansTypes(r As Req, type As String) As IEnumerable(Of JObject)
        Return ByCid("loan_types", r).Where(Function(x) type = "" OrElse Field(x, "type") = type)
    End Function

    Private Function LoansById(table As String, r As Req) As JObject
        Return ByCid(table, r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
    End Function

    ' The group whose code, loan id or row id is the value.
    Private Function LoansGroup(r As Req, value As String) As JObject
        Dim v = value.Trim()
        If v = "" Then Return Nothing
        Dim rows = ByCid("groups", r)
        Return If(rows.FirstOrDefault(Function(x) Field(x, "group_code") = v),
                  rows.FirstOrDefault(Function(x) Field(x, "loan_id") = v OrElse Field(x, "id") = v))
    End Function

    Private Function LoansGroupMembers(r As Req, code As String) As List(Of JObject)
        Return ByCid("group_members", r).Where(Function(m) Field(m, "group_code") = code).ToList()
    End Function

    ' Approved / Reject (the values the screens send) on a loan or group not yet distributed.
    Private Function LoansSetApproval(table As String, r As Req, what As String) As String
        Dim row = LoansById(table, r)
        If row Is Nothing Then Return "No such " & what.ToLowerInvariant() & "."
        If Field(row, "disbursement") = "Distributed" Then Return what & " already distributed; its approval can't change."
        row("approval") = r("approval")
        Db.Save()
        Return what & " " & If(r("approval") = "Approved", "approved.", If(r("approval") = "Reject", "rejected.", "set to " & r("approval") & "."))
    End Function

    ' Marks an approved loan or group as distributed (approval stays Approved).
    Private Function LoansDistribute(table As String, r As Req, what As String) As String
        Dim row = LoansById(table, r)
        If row Is Nothing Then Return "No such " & what.ToLowerInvariant() & "."
        If Field(row, "approval") <> "Approved" Then Return "Only an approved " & what.ToLowerInvariant() & " can be distributed."
        If Field(row, "disbursement") = "Distributed" Then Return what & " already distributed."
        row("disbursement") = r("approval")
        row("disbursement_date") = Today()
        Db.Save()
        Return what & " distributed."
    End Function

    ' A copy of the loan with installment_due = installments elapsed since the start (+1) less those
    ' paid, within [0, rest].
    Private Shared Function LoansWithDue(loan As JObject) As JObject
        Dim o = CType(loan.DeepClone(), JObject)
        Dim start = LoansDate(Field(loan, "start_date"))
        If start.HasValue Then
            Dim due = LoansElapsed(start.Value, Field(loan, "installment_type")) + 1 - LoansNumber(Field(loan, "installment_paid"))
            o("installment_due") = Math.Max(0, Math.Min(due, LoansNumber(Field(loan, "installment_rest")))).ToString(CultureInfo.InvariantCulture)
        ElseIf Field(loan, "installment_due") = "" Then
            o("installment_due") = "0"
        End If
        Return o
    End Function

    ' A copy of the group with due_installments = installments elapsed since distribution (or the
    ' save) +1, less those paid, within [0, left].
    Private Function LoansGroupWithDue(r As Req, g As JObject) As JObject
        Dim o = CType(g.DeepClone(), JObject)
        Dim start = LoansDate(If(Field(g, "disbursement_date") <> "", Field(g, "disbursement_date"), Field(g, "date")))
        Dim paid = LoansGroupPaid(r, Field(g, "group_code"))
        Dim elapsed = If(start.HasValue, LoansElapsed(start.Value, Field(g, "installment_type")) + 1, 0)
        o("due_installments") = Math.Max(0, Math.Min(elapsed - paid, LoansGroupTotal(g) - paid)).ToString(CultureInfo.InvariantCulture)
        Return o
    End Function

    ' 365 a year when Daily, else 12 (GroupLoanEntry's rule).
    Private Shared Function LoansGroupTotal(g As JObject) As Integer
        Dim years = LoansNumber(Field(g, "loan_for").Replace("Y", ""))
        Return CInt(years * If(Field(g, "installment_type") = "Daily", 365, 12))
    End Function

    Private Function LoansGroupPaid(r As Req, code As String) As Integer
        Return CInt(ByCid("group_emis", r).Where(Function(x) Field(x, "group_code") = code).Sum(Function(x) LoansNumber(Field(x, "installments"))))
    End Function

    ' Whole months (calendar, as the client counts them) or days from start to today.
    Private Shared Function LoansElapsed(start As DateTime, type As String) As Integer
        Dim today = DateTime.Today
        If type = "Monthly" Then Return Math.Max(0, (today.Year - start.Year) * 12 + today.Month - start.Month)
        Return Math.Max(0, CInt((today - start.Date).TotalDays))
    End Function

    ' The next id of the form <prefix>00001 in the table's column.
    Private Function LoansNextId(table As String, column As String, prefix As String) As String
        Dim last = 0
        For Each row In Db.Rows(table)
            Dim s = Field(row, column)
            Dim n As Integer
            If s.StartsWith(prefix) AndAlso Integer.TryParse(s.Substring(prefix.Length), n) AndAlso n > last Then last = n
        Next
        Return prefix & (last + 1).ToString("00000", CultureInfo.InvariantCulture)
    End Function

    ' start_date (the picker's long date, or ISO) plus the duration's years, as yyyy-MM-dd.
    Private Shared Function LoansEndDate(start As String, duration As String) As String
        Dim d = LoansDate(start)
        If Not d.HasValue Then Return ""
        Return d.Value.AddYears(CInt(LoansNumber(duration.Replace("Y", "")))).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
    End Function

    Private Shared Function LoansDate(s As String) As DateTime?
        Dim d As DateTime
        Dim us = CultureInfo.GetCultureInfo("en-US")
        If DateTime.TryParseExact(s.Trim(), {"yyyy-MM-dd", "dddd, MMMM d, yyyy", "dd-MM-yyyy", "dd/MM/yyyy"}, us, DateTimeStyles.None, d) OrElse
           DateTime.TryParse(s.Trim(), us, DateTimeStyles.None, d) Then Return d.Date
        Return Nothing
    End Function

    Private Shared Function LoansNumber(s As String) As Double
        Dim v As Double
        If Double.TryParse(s.Trim(), NumberStyles.Float, CultureInfo.InvariantCulture, v) Then Return v
        Return 0
    End Function
End Class
