' Stand-in for the API server: the main dashboard's actions (api-actions.md §4.13, and the
' bank and policy lists MainDashboard refreshes every 30 s). Reports are computed per month
' from loans, loan_emis, members, groups and share_config.
Partial Public Class Actions

    <Action("GET_ANALYTICS_SOFTWARE")>
    Public Function GetAnalytics(r As Req) As String
        Dim o As New JObject()
        o("members") = ByCid("members", r).Count().ToString()
        o("single") = ByCid("loans", r).Count().ToString()
        o("group") = ByCid("groups", r).Count().ToString()
        o("staff") = ByCid("users", r).Count().ToString()
        o("branch") = ByCid("branches", r).Count().ToString()
        Return New JArray(o).ToString(Formatting.None)
    End Function

    <Action("GET_BANK_DETAILS_COMPANY")>
    Public Function GetBankDetailsCompany(r As Req) As String
        Return Arr(ByCid("banks", r), "id", "ac_no", "bank_name", "balance", "branch", "address", "status")
    End Function

    <Action("GET_POLICY_DETAILS_COMPANY")>
    Public Function GetPolicyDetailsCompany(r As Req) As String
        Return Arr(ByCid("policies", r), "id", "policy", "collection_type", "collection_amount", "opening_amt",
                   "interest", "member_code", "member_name", "ac_no", "phone", "maturity_amt", "maturity_duration")
    End Function

    <Action("GET_500_INVESTMENT_REPORTS")>
    Public Function Get500InvestmentReports(r As Req) As String
        Dim rows = ByCid("investments", r).Reverse().Take(500)
        Return Arr(rows, "id", "amount", "inv_date", "pay_option", "type", "date", "time", "status")
    End Function

    <Action("GET_500_LOAN_REPORTS")>
    Public Function Get500LoanReports(r As Req) As String
        Return Arr(DashLoanReport(r, "").Take(500), "id", "date", "pending", "approved", "rejected", "total_loan_amount", "emi_received")
    End Function

    <Action("GET_LOAN_REPORT")>
    Public Function GetLoanReport(r As Req) As String
        Return Arr(DashLoanReport(r, r("branch")), "id", "date", "month", "year", "pending", "approved", "rejected",
                   "total_loan_amount", "collection_amount", "emi_received", "branch")
    End Function

    <Action("GET_BUSINESS_REPORT")>
    Public Function GetBusinessReport(r As Req) As String
        Dim branch = r("branch")
        Dim share = ByCid("share_config", r).FirstOrDefault()
        Dim members = ByCid("members", r).Where(Function(x) DashInBranch(branch, x, "office_name", "branch_name")).ToList()
        Dim loans = ByCid("loans", r).Where(Function(x) DashInBranch(branch, x, "branch")).ToList()
        Dim groups = ByCid("groups", r).Where(Function(x) DashInBranch(branch, x, "branch")).ToList()
        Dim months = DashMonths(members, loans, groups)
        Dim result As New List(Of JObject)
        For Each m In months
            Dim newMembers = members.Where(Function(x) DashMonthOf(x) = m).ToList()
            Dim o = DashMonthRow(r, m, branch)
            o("active_members") = newMembers.Where(Function(x) Field(x, "status") = "Active").Count().ToString()
            o("personal_loans") = loans.Where(Function(x) DashMonthOf(x) = m).Count().ToString()
            o("group_loans") = groups.Where(Function(x) DashMonthOf(x) = m).Count().ToString()
            o("executives") = newMembers.Where(Function(x) Field(x, "rank") <> "").Count().ToString()
            o("share_price") = Field(share, "share_price")
            o("available_share") = Field(share, "available_share")
            result.Add(o)
        Next
        ' Report rows kept in the business_reports table (no client writes them) come after.
        For Each row In ByCid("business_reports", r).Reverse()
            If DashInBranch(branch, row, "branch") Then result.Add(row)
        Next
        Return Arr(result, "id", "date", "month", "year", "active_members", "personal_loans", "group_loans",
                   "executives", "branch", "share_price", "available_share")
    End Function

    ' Monthly loan figures, newest month first: loans by approval, their amounts and collections,
    ' and the EMIs received (loan_emis, matched to a loan of the branch by loan_id).
    Private Function DashLoanReport(r As Req, branch As String) As List(Of JObject)
        Dim loans = ByCid("loans", r).Where(Function(x) DashInBranch(branch, x, "branch")).ToList()
        Dim loanIds As New HashSet(Of String)(loans.Select(Function(x) Field(x, "loan_id")))
        Dim emis = ByCid("loan_emis", r).Where(Function(x) branch = "" OrElse loanIds.Contains(Field(x, "loan_id"))).ToList()
        Dim result As New List(Of JObject)
        For Each m In DashMonths(loans, emis)
            Dim inMonth = loans.Where(Function(x) DashMonthOf(x) = m).ToList()
            Dim o = DashMonthRow(r, m, If(branch = "", "All", branch))
            o("pending") = inMonth.Where(Function(x) Field(x, "approval") = "Pending").Count().ToString()
            o("approved") = inMonth.Where(Function(x) Field(x, "approval") = "Approved" OrElse Field(x, "approval") = "Distributed").Count().ToString()
            o("rejected") = inMonth.Where(Function(x) Field(x, "approval") = "Rejected" OrElse Field(x, "approval") = "Reject").Count().ToString()
            o("total_loan_amount") = DashSum(inMonth, "amount")
            o("collection_amount") = DashSum(inMonth, "total_collection")
            o("emi_received") = DashSum(emis.Where(Function(x) DashMonthOf(x) = m), "amount")
            result.Add(o)
        Next
        ' Report rows kept in the loan_reports table (no client writes them) come after.
        For Each row In ByCid("loan_reports", r).Reverse()
            If DashInBranch(branch, row, "branch") Then result.Add(row)
        Next
        Return result
    End Function

    ' A report row for month m ("yyyy-MM"): id yyyyMM, date yyyy-MM-01, month name, year.
    Private Function DashMonthRow(r As Req, m As String, branch As String) As JObject
        Dim d = DateTime.ParseExact(m & "-01", "yyyy-MM-dd", CultureInfo.InvariantCulture)
        Dim o As New JObject()
        o("id") = d.ToString("yyyyMM", CultureInfo.InvariantCulture)
        o("cid") = r("cid")
        o("date") = d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        o("month") = d.ToString("MMMM", CultureInfo.InvariantCulture)
        o("year") = d.ToString("yyyy", CultureInfo.InvariantCulture)
        o("branch") = branch
        Return o
    End Function

    ' The months ("yyyy-MM") of the rows' dates plus the current month, newest first.
    Private Shared Function DashMonths(ParamArray lists As IEnumerable(Of JObject)()) As List(Of String)
        Dim months As New HashSet(Of String) From {DateTime.Now.ToString("yyyy-MM", CultureInfo.InvariantCulture)}
        For Each list In lists
            For Each row In list
                Dim m = DashMonthOf(row)
                If m <> "" Then months.Add(m)
            Next
        Next
        Return months.OrderByDescending(Function(x) x, StringComparer.Ordinal).ToList()
    End Function

    ' "yyyy-MM" of the row's server date (or of a join/start date the client sent), "" if none parses.
    Private Shared Function DashMonthOf(row As JObject) As String
        For Each name In {"date", "join_date", "start_date"}
            Dim s = Field(row, name).Trim()
            If s = "" Then Continue For
            Dim d As DateTime
            If DateTime.TryParseExact(s, {"yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "dd-MM-yyyy", "dd/MM/yyyy"},
                                      CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse
               DateTime.TryParse(s, CultureInfo.GetCultureInfo("en-US"), DateTimeStyles.None, d) Then
                Return d.ToString("yyyy-MM", CultureInfo.InvariantCulture)
            End If
        Next
        Return ""
    End Function

    ' True when no branch is asked for or one of the row's branch fields equals it.
    Private Shared Function DashInBranch(branch As String, row As JObject, ParamArray fields As String()) As Boolean
        If branch = "" Then Return True
        Return fields.Any(Function(f) Field(row, f) = branch)
    End Function

    ' The sum of a numeric field as an invariant number string.
    Private Shared Function DashSum(rows As IEnumerable(Of JObject), name As String) As String
        Dim total As Decimal = 0
        For Each row In rows
            Dim v As Decimal
            If Decimal.TryParse(Field(row, name), NumberStyles.Number, CultureInfo.InvariantCulture, v) Then total += v
        Next
        Return total.ToString(CultureInfo.InvariantCulture)
    End Function
End Class
