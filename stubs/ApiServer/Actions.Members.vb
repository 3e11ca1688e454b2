' Stand-in for the API server: members, executives/agents, ranks and incentives, internal
' messages and the executives' business rows (api-actions.md §4.4, §4.11, §4.12, and the
' new actions of missing-screens.md: GET_MEMBER_DOWNLINE, TRANSFER_MEMBER, ADD_RANK,
' DELETE_RANK, UPDATE_RANK_INCENTIVE). An executive is a member with a rank; every
' executive/agent/intro code is a member_code.
Partial Public Class Actions

    ' The fields every member list returns (the union the callers read).
    Private Shared ReadOnly MembersListFields As String() = {
        "id", "member_code", "executive_code", "name", "rank", "office_name", "join_date", "gurdian",
        "reg_amount", "intro_name", "intro_code", "approval", "status"}

    ' Every field of a member row the fill callers read.
    Private Shared ReadOnly MembersAllFields As String() = {
        "id", "member_code", "executive_code", "date", "time", "email", "office_name", "branch_name", "join_date",
        "form_no", "name", "gurdian", "p_address", "dob", "age", "address", "state", "pin_code", "category",
        "maritial_status", "blood_group", "gender", "id_proof", "id_proof_no", "address_proof",
        "address_proof_no", "pan_no", "occupation", "nominee_name", "nominee_address", "nominee_dob",
        "nominee_age", "nominee_relation", "nominee_mobile", "nominee_phone", "nominee_id_proof",
        "nominee_id_proof_no", "phone", "mobile", "gst", "reg_amount", "gst_amount", "share_amount",
        "share_no", "pay_mode", "diposit_ac", "intro_name", "intro_code", "photo", "signature", "doc1",
        "doc2", "remarks", "rank", "approval", "status"}

    ' The fields INSERT_NEW_MEMBER stores as sent (images, approval, status and codes are the server's).
    Private Shared ReadOnly MembersSentFields As String() = {
        "office_name", "join_date", "form_no", "name", "gurdian", "dob", "age", "p_address", "address",
        "state", "pin_code", "category", "maritial_status", "blood_group", "gender", "id_proof",
        "id_proof_no", "address_proof", "address_proof_no", "pan_no", "occupation", "nominee_name",
        "nominee_address", "nominee_dob", "nominee_age", "nominee_relation", "nominee_mobile",
        "nominee_phone", "nominee_id_proof", "nominee_id_proof_no", "phone", "mobile", "email",
        "branch_name", "gst", "reg_amount", "gst_amount", "share_amount", "share_no", "pay_mode",
        "diposit_ac", "intro_name", "intro_code", "remarks", "mpin"}

    ' The fields UPDATE_MEMBER_INFO changes (gst only when True/False).
    Private Shared ReadOnly MembersEditFields As String() = {
        "email", "office_name", "join_date", "form_no", "name", "gurdian", "p_address", "dob", "age",
        "address", "state", "pin_code", "category", "maritial_status", "blood_group", "gender", "id_proof",
        "id_proof_no", "address_proof", "address_proof_no", "pan_no", "occupation", "nominee_name",
        "nominee_address", "nominee_dob", "nominee_relation", "reg_amount", "share_amount", "share_no",
        "intro_name", "intro_code", "remarks", "mobile", "phone"}

    Private Shared ReadOnly MembersTxnFields As String() = {
        "id", "executive_code", "amount", "earning", "type", "title", "description", "date", "time", "status"}

    ' ---- helpers ----

    ' The company's members whose member_code equals code (trimmed); none for an empty code.
    Private Function MembersByCode(r As Req, code As String) As List(Of JObject)
        code = If(code, "").Trim()
        If code = "" Then Return New List(Of JObject)
        Return ByCid("members", r).Where(Function(x) String.Equals(Field(x, "member_code"), code, StringComparison.OrdinalIgnoreCase)).ToList()
    End Function

    ' The member whose row id is value, else whose member_code is value.
    Private Function MembersByIdOrCode(r As Req, value As String) As JObject
        value = If(value, "").Trim()
        If value = "" Then Return Nothing
        Dim row = ByCid("members", r).FirstOrDefault(Function(x) Field(x, "id") = value)
        If row Is Nothing Then row = MembersByCode(r, value).FirstOrDefault()
        Return row
    End Function

    ' Copies of the rows with executive_code = member_code, as an array of the named fields; Failed when empty.
    Private Shared Function MembersReply(rows As IEnumerable(Of JObject), fields As String(), failWhenEmpty As Boolean) As String
        Dim list = rows.Select(Function(x) CType(x.DeepClone(), JObject)).ToList()
        If failWhenEmpty AndAlso list.Count = 0 Then Return "Failed"
        For Each row In list
            row("executive_code") = Field(row, "member_code")
        Next
        Return Arr(list, fields)
    End Function

    ' The next member code of the company: M0001, M0002...
    Private Function MembersNextCode(r As Req) As String
        Dim last As Integer = 0
        For Each row In ByCid("members", r)
            Dim code = Field(row, "member_code")
            Dim n As Integer
            If code.StartsWith("M") AndAlso Integer.TryParse(code.Substring(1), n) AndAlso n > last Then last = n
        Next
        Return "M" & (last + 1).ToString("D4", CultureInfo.InvariantCulture)
    End Function

    Private Shared Function MembersNumber(s As String) As Decimal
        Dim v As Decimal
        If Decimal.TryParse(If(s, "").Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, v) Then Return v
        Return 0
    End Function

    ' ---- members: write ----

    <Action("INSERT_NEW_MEMBER")>
    Public Function MembersInsert(r As Req) As String
        If r("name").Trim() = "" Then Return "Failed: member name is required"
        Dim row = NewRow(r, MembersSentFields)
        If Field(row, "branch_name") = "" Then row("branch_name") = Field(row, "office_name")
        row("member_code") = MembersNextCode(r)
        row("photo") = Db.SaveImage(r("photo"))
        row("signature") = Db.SaveImage(r("signature"))
        row("doc1") = Db.SaveImage(r("doc1"))
        row("doc2") = Db.SaveImage(r("doc2"))
        row("rank") = ""
        row("approval") = "Pending"
        row("status") = "Active"
        row("password") = ""
        row("date") = Today()
        row("time") = Clock()
        ' The shares the member takes leave the company's available shares.
        Dim share = ByCid("share_config", r).FirstOrDefault()
        If share IsNot Nothing Then
            share("available_share") = (MembersNumber(Field(share, "available_share")) - MembersNumber(r("share_no"))).ToString(CultureInfo.InvariantCulture)
            share("available_share_amount") = (MembersNumber(Field(share, "available_share_amount")) - MembersNumber(r("share_amount"))).ToString(CultureInfo.InvariantCulture)
        End If
        Db.Insert("members", row)
        Return "Member added. Member code: " & Field(row, "member_code")
    End Function

    <Action("UPDATE_MEMBER_INFO")>
    Public Function MembersUpdate(r As Req) As String
        Dim row = MembersByCode(r, r("member_code")).FirstOrDefault()
        If row Is Nothing Then Return "Member not found"
        For Each f In MembersEditFields
            If r.Body(f) IsNot Nothing Then row(f) = r(f)
        Next
        If r.Body("office_name") IsNot Nothing Then row("branch_name") = r("office_name")
        If r("gst") = "True" OrElse r("gst") = "False" Then row("gst") = r("gst")
        Db.Save()
        Return "Member updated"
    End Function

    <Action("UPDATE_USER_RANK")>
    Public Function MembersUpdateRank(r As Req) As String
        Dim row = MembersByIdOrCode(r, r("member_code"))
        If row Is Nothing Then Return "Member not found"
        If r("rank").Trim() = "" Then Return "Please choose a rank"
        row("rank") = r("rank")
        Db.Save()
        Return "Rank updated: " & Field(row, "name") & " is now " & r("rank")
    End Function

    <Action("UPDATE_USER_STATUS")>
    Public Function MembersUpdateStatus(r As Req) As String
        Dim row As JObject
        If r("id") <> "" Then
            row = ByCid("members", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        Else
            row = MembersByIdOrCode(r, r("member_code"))
        End If
        If row Is Nothing Then Return "Member not found"
        Dim done As New List(Of String)
        If r.Body("status") IsNot Nothing Then
            row("status") = r("status")
            done.Add("status " & r("status"))
        End If
        If r.Body("approval") IsNot Nothing Then
            row("approval") = r("approval")
            done.Add("approval " & r("approval"))
        End If
        Db.Save()
        Return "Member " & Field(row, "member_code") & " updated: " & String.Join(", ", done)
    End Function

    <Action("UPDATE_USER_PASSWORD")>
    Public Function MembersUpdatePassword(r As Req) As String
        If r("id") = "" Then Return "Failed: no member selected"
        Dim row = ByCid("members", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Member not found"
        row("password") = r("password")
        Db.Save()
        Return "Password changed"
    End Function

    <Action("DELETE_MEMBER_BY_ID")>
    Public Function MembersDelete(r As Req) As String
        Dim row = ByCid("members", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Member not found"
        Db.Rows("members").Remove(row)
        Db.Save()
        Return "Member deleted"
    End Function

    ' An executive leaves the list by losing its rank; the member stays.
    <Action("DELETE_EXECUTIVE_BY_ID")>
    Public Function MembersDeleteExecutive(r As Req) As String
        Dim row = ByCid("members", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Executive not found"
        row("rank") = ""
        Db.Save()
        Return "Executive removed"
    End Function

    <Action("TRANSFER_MEMBER")>
    Public Function MembersTransfer(r As Req) As String
        Dim row = MembersByCode(r, r("member_code")).FirstOrDefault()
        If row Is Nothing Then Return "Member not found"
        If r("office_name").Trim() = "" AndAlso r("intro_code").Trim() = "" Then Return "Choose a new branch or introducer"
        If r("office_name").Trim() <> "" Then
            row("office_name") = r("office_name")
            row("branch_name") = r("office_name")
        End If
        If r("intro_code").Trim() <> "" Then
            Dim intro = MembersByCode(r, r("intro_code")).FirstOrDefault()
            If intro Is Nothing Then Return "Introducer not found"
            If Field(intro, "id") = Field(row, "id") Then Return "A member cannot introduce itself"
            row("intro_code") = Field(intro, "member_code")
            row("intro_name") = If(r("intro_name") <> "", r("intro_name"), Field(intro, "name"))
        End If
        Db.Save()
        Return "Member " & Field(row, "member_code") & " transferred"
    End Function

    ' ---- members: single lookups ----

    <Action("GET_MEMBER_BY_ID")>
    Public Function MembersById(r As Req) As String
        Dim rows = ByCid("members", r).Where(Function(x) r("id") <> "" AndAlso Field(x, "id") = r("id"))
        Return MembersReply(rows, MembersAllFields, True)
    End Function

    <Action("GET_MEMBER_BY_MEMBER_CODE"), Action("GET_SINGLE_MEMBER_WITH_CODE"), Action("GET_USER_INFO_WITH_M_CODE")>
    Public Function MembersByMemberCode(r As Req) As String
        Return MembersReply(MembersByCode(r, r("member_code")), MembersAllFields, True)
    End Function

    <Action("GET_INTRO_NAME"), Action("GET_AGENT_INFO")>
    Public Function MembersByExecutiveCode(r As Req) As String
        Return MembersReply(MembersByCode(r, r("executive_code")), {"id", "member_code", "executive_code", "name", "rank"}, True)
    End Function

    <Action("GET_SINGLE_EXECUTIVE_WITH_CODE")>
    Public Function MembersSingleExecutive(r As Req) As String
        Return MembersReply(MembersByCode(r, r("member_code")), {"id", "member_code", "executive_code", "name", "rank"}, True)
    End Function

    <Action("GET_ALL_MEMBER_CODES")>
    Public Function MembersAllCodes(r As Req) As String
        Return Arr(ByCid("members", r), "id", "member_code", "name")
    End Function

    ' ---- members: lists ----

    <Action("GET_MEMBER_USERS")>
    Public Function MembersList(r As Req) As String
        Return MembersReply(ByCid("members", r), MembersListFields, False)
    End Function

    <Action("GET_MEMBER_USERS_ACTIVE")>
    Public Function MembersActive(r As Req) As String
        Return MembersReply(ByCid("members", r).Where(Function(x) Field(x, "status") = "Active"), MembersListFields, False)
    End Function

    <Action("GET_MEMBER_USERS_DEACTIVE")>
    Public Function MembersDeactive(r As Req) As String
        Return MembersReply(ByCid("members", r).Where(Function(x) Field(x, "status") = "Deactivate"), MembersListFields, False)
    End Function

    <Action("GET_MEMBER_USERS_PENDING")>
    Public Function MembersPending(r As Req) As String
        Return MembersReply(ByCid("members", r).Where(Function(x) Field(x, "approval") = "Pending"), MembersListFields, False)
    End Function

    ' The member whose code (or row id) is mid; Failed when none.
    <Action("GET_MEMBER_USERS_WITH_MEM_ID"), Action("GET_MEMBER_USERS_WITH_MEM_ID_EXC"), Action("GET_MEMBER_USERS_Executives")>
    Public Function MembersWithMemId(r As Req) As String
        Dim row = MembersByIdOrCode(r, r("mid"))
        Return MembersReply(If(row Is Nothing, New JObject() {}, {row}), MembersListFields, True)
    End Function

    <Action("GET_EXECUTIVE_USERS")>
    Public Function MembersExecutives(r As Req) As String
        Return MembersReply(ByCid("members", r).Where(Function(x) MembersIsExecutive(x)), MembersListFields, False)
    End Function

    ' The members an executive introduced (intro_code = mid); Failed when none.
    <Action("GET_MEMBER_DOWNLINE")>
    Public Function MembersDownline(r As Req) As String
        Dim code = r("mid").Trim()
        Dim rows = ByCid("members", r).Where(Function(x) code <> "" AndAlso String.Equals(Field(x, "intro_code"), code, StringComparison.OrdinalIgnoreCase))
        Return MembersReply(rows, MembersListFields, True)
    End Function

    Private Shared Function MembersIsExecutive(row As JObject) As Boolean
        Dim rank = Field(row, "rank").Trim()
        Return rank <> "" AndAlso rank <> "Member"
    End Function

    ' ---- ranks and incentives (GET_RANK_NAME is the admin area's) ----

    <Action("ADD_RANK")>
    Public Function MembersAddRank(r As Req) As String
        Dim title = r("title").Trim()
        If title = "" Then Return "Please enter a rank title"
        If ByCid("ranks", r).Any(Function(x) String.Equals(Field(x, "title"), title, StringComparison.OrdinalIgnoreCase)) Then Return "Rank already exists"
        Dim row As New JObject()
        row("cid") = r("cid")
        row("title") = title
        row("incentive") = "0"
        Db.Insert("ranks", row)
        Return "Rank added"
    End Function

    <Action("DELETE_RANK")>
    Public Function MembersDeleteRank(r As Req) As String
        Dim row = ByCid("ranks", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Rank not found"
        Db.Rows("ranks").Remove(row)
        Db.Save()
        Return "Rank deleted"
    End Function

    <Action("UPDATE_RANK_INCENTIVE")>
    Public Function MembersUpdateIncentive(r As Req) As String
        Dim row = ByCid("ranks", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Please choose a rank"
        Dim v As Decimal
        If Not Decimal.TryParse(r("incentive").Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, v) OrElse v < 0 Then
            Return "Please enter the incentive as a number"
        End If
        row("incentive") = v.ToString(CultureInfo.InvariantCulture)
        Db.Save()
        Return "Incentive updated"
    End Function

    ' ---- executives' business and earnings ----

    ' Policy renewals and loan EMI payments carrying an executive code, then the executive_txns
    ' rows; earning = amount × the incentive % of the executive's rank (kept when a stored row has one).
    Private Function MembersBusiness(r As Req) As List(Of JObject)
        Dim incentive As New Dictionary(Of String, Decimal)(StringComparer.OrdinalIgnoreCase)
        For Each rank In ByCid("ranks", r)
            incentive(Field(rank, "title")) = MembersNumber(Field(rank, "incentive"))
        Next
        Dim rateOf = Function(code As String) As Decimal
                         Dim exec = MembersByCode(r, code).FirstOrDefault()
                         Dim pct As Decimal = 0
                         If exec IsNot Nothing Then incentive.TryGetValue(Field(exec, "rank"), pct)
                         Return pct
                     End Function
        Dim result As New List(Of JObject)
        Dim add = Sub(id As String, code As String, amount As Decimal, type As String, title As String, description As String, source As JObject)
                      Dim o As New JObject()
                      o("id") = id
                      o("executive_code") = code
                      o("amount") = amount.ToString(CultureInfo.InvariantCulture)
                      o("earning") = Math.Round(amount * rateOf(code) / 100D, 2).ToString(CultureInfo.InvariantCulture)
                      o("type") = type
                      o("title") = title
                      o("description") = description
                      o("date") = Field(source, "date")
                      o("time") = Field(source, "time")
                      o("status") = If(Field(source, "approval") <> "", Field(source, "approval"), Field(source, "status"))
                      result.Add(o)
                  End Sub
        For Each t In ByCid("policy_txns", r)
            If Field(t, "executive_code").Trim() = "" Then Continue For
            add("P" & Field(t, "id"), Field(t, "executive_code").Trim(), MembersNumber(Field(t, "collection_amt")), "Policy Renewal",
                "Policy " & Field(t, "policy_id"), Field(t, "member_code") & " " & Field(t, "member_name"), t)
        Next
        For Each t In ByCid("loan_emis", r)
            If Field(t, "executive_code").Trim() = "" Then Continue For
            add("L" & Field(t, "id"), Field(t, "executive_code").Trim(), MembersNumber(Field(t, "amount")), "Loan EMI",
                "Loan " & Field(t, "loan_id"), Field(t, "member_code") & " " & Field(t, "member_name"), t)
        Next
        For Each t In ByCid("executive_txns", r)
            add("X" & Field(t, "id"), Field(t, "executive_code").Trim(), MembersNumber(Field(t, "amount")), Field(t, "type"),
                Field(t, "title"), Field(t, "description"), t)
            If Field(t, "earning") <> "" Then result.Last()("earning") = Field(t, "earning")
            If Field(t, "status") <> "" Then result.Last()("status") = Field(t, "status")
        Next
        Return result
    End Function

    <Action("GET_EXECUTIVE_TRANSACTIONS")>
    Public Function MembersExecutiveTxns(r As Req) As String
        Return Arr(MembersBusiness(r), MembersTxnFields)
    End Function

    <Action("GET_EXECUTIVE_TRANSACTIONS_BY_EXC")>
    Public Function MembersExecutiveTxnsByExc(r As Req) As String
        Dim code = r("executive_code").Trim()
        Return Arr(MembersBusiness(r).Where(Function(x) String.Equals(Field(x, "executive_code"), code, StringComparison.OrdinalIgnoreCase)), MembersTxnFields)
    End Function

    ' ---- internal messages ----

    <Action("ADD_NEW_MESSAGE")>
    Public Function MembersAddMessage(r As Req) As String
        If r("title").Trim() = "" AndAlso r("description").Trim() = "" Then Return "Please write a message"
        Dim row = NewRow(r, "send_to", "title", "description")
        Dim sendTo = r("send_to")
        row("member_code") = If(sendTo.Contains(" - "), sendTo.Substring(0, sendTo.IndexOf(" - ")), sendTo).Trim()
        row("status") = If(r("status") <> "", r("status"), "Sent")
        row("date") = Today()
        row("time") = Clock()
        Db.Insert("messages", row)
        Return "Message sent"
    End Function

    <Action("GET_INSTERNAL_MESSAGES"), Action("GET_INTERNAL_MESSAGES")>
    Public Function MembersMessages(r As Req) As String
        Return Arr(ByCid("messages", r).AsEnumerable().Reverse(), "id", "send_to", "date", "time", "title", "description", "status")
    End Function

    <Action("DELETE_INT_MESSAGE")>
    Public Function MembersDeleteMessage(r As Req) As String
        Dim row = ByCid("messages", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Message not found"
        Db.Rows("messages").Remove(row)
        Db.Save()
        Return "Message deleted"
    End Function
End Class
