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

    ' ---- company (§4.1) ----

    <Action("GET_COMPANY_DETAILS")>
    Public Function GetCompanyDetails(r As Req) As String
        Dim rows = Db.Rows("companies").Where(Function(x) Field(x, "id") = r("cid")).ToList()
        Dim result As New JArray()
        For Each row In rows
            Dim o = CType(JArray.Parse(Arr({row}, "id", "name", "cin", "pan", "tan", "gst", "reg_date", "phone", "email",
                                           "address", "state", "website", "logo")).First, JObject)
            ' No logo: null, so the client asks for no image.
            If Field(row, "logo") = "" Then o("logo") = JValue.CreateNull()
            result.Add(o)
        Next
        Return result.ToString(Formatting.None)
    End Function

    <Action("UPDATE_COMPANY_DETAILS")>
    Public Function UpdateCompanyDetails(r As Req) As String
        Dim company = AdminCompany(r)
        For Each f In {"name", "uid", "cin", "pan", "tan", "gst", "reg_date", "phone", "address", "state", "email", "website"}
            company(f) = r(f)
        Next
        Db.Save()
        Return "Company details updated successfully"
    End Function

    <Action("UPDATE_C_LOGO")>
    Public Function UpdateCLogo(r As Req) As String
        Dim name = Db.SaveImage(r("logo"))
        If name = "" Then Return "Failed: the logo is not a valid image"
        AdminCompany(r)("logo") = name
        Db.Save()
        Return "Logo updated successfully"
    End Function

    ' The request's company row (created when absent).
    Private Function AdminCompany(r As Req) As JObject
        Dim company = Db.Rows("companies").FirstOrDefault(Function(x) Field(x, "id") = r("cid"))
        If company Is Nothing Then
            company = New JObject()
            company("id") = r("cid")
            company("cid") = r("cid")
            company("logo") = ""
            Db.Rows("companies").Add(company)
        End If
        Return company
    End Function

    <Action("GET_CAPITAL")>
    Public Function GetCapital(r As Req) As String
        Return Arr(ByCid("capital", r), "id", "authority", "paidup", "date", "mandatory")
    End Function

    <Action("ADD_CAPITAL")>
    Public Function AddCapital(r As Req) As String
        If r("authority") = "" AndAlso r("paidup") = "" Then Return "Failed: enter the authorised and paid-up capital"
        Db.Insert("capital", NewRow(r, "authority", "paidup", "date", "mandatory"))
        Return "Capital added successfully"
    End Function

    <Action("DEL_CAPITAL")>
    Public Function DelCapital(r As Req) As String
        Return AdminDelete("capital", r, "Capital deleted successfully")
    End Function

    <Action("GET_SHARE_MAN_DETAILS")>
    Public Function GetShareManDetails(r As Req) As String
        Return Arr(ByCid("share_config", r), "id", "total_share_amount", "available_share_amount", "share_price", "available_share")
    End Function

    <Action("UPDATE_SHARE_CONF")>
    Public Function UpdateShareConf(r As Req) As String
        Dim price As Decimal
        If Not Decimal.TryParse(r("share_amount"), NumberStyles.Number, CultureInfo.InvariantCulture, price) OrElse price <= 0 Then
            Return "Failed: enter a share price above zero"
        End If
        Dim share = ByCid("share_config", r).FirstOrDefault()
        If share Is Nothing Then
            share = NewRow(r)
            share("total_share_amount") = "0"
            share("available_share_amount") = "0"
            Db.Insert("share_config", share)
        End If
        share("share_price") = price.ToString(CultureInfo.InvariantCulture)
        Dim amount As Decimal
        Decimal.TryParse(Field(share, "available_share_amount"), NumberStyles.Number, CultureInfo.InvariantCulture, amount)
        share("available_share") = Math.Floor(amount / price).ToString(CultureInfo.InvariantCulture)
        Db.Save()
        Return "Share configuration updated successfully"
    End Function

    Private Shared ReadOnly AdminDirectorFields As String() = {
        "name", "dob", "gurdian", "relation", "address", "phone", "email", "pan", "aadhar", "din", "designation",
        "join_date", "dsc", "office_name", "share_date", "share_amount", "pay_mode", "diposit_ac", "cheque_no", "cheque_date"}

    <Action("GET_DIRECTORS")>
    Public Function GetDirectors(r As Req) As String
        Return Arr(ByCid("directors", r), {"id"}.Concat(AdminDirectorFields).ToArray())
    End Function

    <Action("ADD_C_DIRECTOR")>
    Public Function AddCDirector(r As Req) As String
        If r("name").Trim() = "" Then Return "Failed: enter the director's name"
        Dim row = NewRow(r, {"uid"}.Concat(AdminDirectorFields).ToArray())
        For Each f In {"photo", "signature", "pan_photo", "aadhar_photo"}
            row(f) = Db.SaveImage(r(f))
        Next
        Db.Insert("directors", row)
        Return "Director registered successfully"
    End Function

    <Action("DELETE_DIRECTOR_DATA")>
    Public Function DeleteDirectorData(r As Req) As String
        Return AdminDelete("directors", r, "Director deleted successfully")
    End Function

    ' ---- masters (§4.2) ----

    <Action("GET_STATES_GRID")>
    Public Function GetStatesGrid(r As Req) As String
        Return Arr(ByCid("states", r), "id", "title", "status")
    End Function

    <Action("INSERT_NEW_STATE")>
    Public Function InsertNewState(r As Req) As String
        Dim title = r("title").Trim()
        If title = "" Then Return "Failed: enter the state's name"
        If ByCid("states", r).Any(Function(x) String.Equals(Field(x, "title"), title, StringComparison.OrdinalIgnoreCase)) Then
            Return "Failed: this state already exists"
        End If
        Dim row = NewRow(r, "status")
        row("title") = title
        If Field(row, "status") = "" Then row("status") = "Active"
        Db.Insert("states", row)
        Return "State added successfully"
    End Function

    <Action("DELETE_STATE_NAME")>
    Public Function DeleteStateName(r As Req) As String
        Return AdminDelete("states", r, "State deleted successfully")
    End Function

    <Action("GET_BRANCH_DETAILS_COMPANY")>
    Public Function GetBranchDetailsCompany(r As Req) As String
        Return Arr(ByCid("branches", r), "id", "name", "address", "state", "prefix", "office_code", "office_type",
                   "manager_name", "phone", "office_active", "open_date", "status")
    End Function

    <Action("INSERT_NEW_BRANCH")>
    Public Function InsertNewBranch(r As Req) As String
        Dim name = r("office_name").Trim()
        If name = "" Then Return "Failed: enter the branch's name"
        If ByCid("branches", r).Any(Function(x) String.Equals(Field(x, "name"), name, StringComparison.OrdinalIgnoreCase)) Then
            Return "Failed: this branch already exists"
        End If
        Dim row = NewRow(r, "uid", "address", "state", "prefix", "office_code", "office_type", "manager_name", "phone",
                         "office_active", "open_date", "status")
        row("name") = name
        If Field(row, "status") = "" Then row("status") = "Active"
        Db.Insert("branches", row)
        Return "Branch added successfully"
    End Function

    <Action("GET_BANK_STATE")>
    Public Function GetBankState(r As Req) As String
        Return Arr(ByCid("banks", r), "id", "ac_no", "bank_name", "address", "start_date", "opening_dr", "opening_cr", "branch",
                   "balance", "status")
    End Function

    <Action("ADD_BANK_STATE")>
    Public Function AddBankState(r As Req) As String
        Dim acNo = r("ac_no").Trim()
        If acNo = "" Then Return "Failed: enter the account number"
        If ByCid("banks", r).Any(Function(x) Field(x, "ac_no") = acNo) Then Return "Failed: this account number already exists"
        Dim row = NewRow(r, "uid", "bank_name", "address", "start_date", "opening_dr", "opening_cr", "branch")
        row("ac_no") = acNo
        row("balance") = (AdminNumber(r("opening_dr")) - AdminNumber(r("opening_cr"))).ToString(CultureInfo.InvariantCulture)
        row("status") = "Active"
        Db.Insert("banks", row)
        Return "Bank account added successfully"
    End Function

    <Action("DELETE_BANK_STATE")>
    Public Function DeleteBankState(r As Req) As String
        Return AdminDelete("banks", r, "Bank account deleted successfully")
    End Function

    ' ---- software users (§4.3) ----

    <Action("GET_SOFT_USERS")>
    Public Function GetSoftUsers(r As Req) As String
        Return Arr(ByCid("users", r), "id", "name", "email", "phone", "password", "rank", "branch", "status", "last_login")
    End Function

    <Action("ADD_SOFT_USER")>
    Public Function AddSoftUser(r As Req) As String
        Dim email = r("email").Trim()
        If email = "" OrElse r("password") = "" Then Return "Failed: enter the user's email and password"
        If Db.Rows("users").Any(Function(x) String.Equals(Field(x, "email"), email, StringComparison.OrdinalIgnoreCase)) Then
            Return "Failed: a user with this email already exists"
        End If
        Dim row = NewRow(r, "name", "phone", "password", "rank", "branch")
        row("email") = email
        row("address") = ""
        row("status") = "Active"
        row("last_login") = ""
        row("logintime") = ""
        Db.Insert("users", row)
        Return "User added successfully"
    End Function

    <Action("UPDATE_SOFT_USER")>
    Public Function UpdateSoftUser(r As Req) As String
        Dim user = AdminRow("users", r)
        If user Is Nothing Then Return "Failed: user not found"
        Dim email = r("email").Trim()
        If Db.Rows("users").Any(Function(x) x IsNot user AndAlso String.Equals(Field(x, "email"), email, StringComparison.OrdinalIgnoreCase)) Then
            Return "Failed: a user with this email already exists"
        End If
        For Each f In {"name", "phone", "password"}
            user(f) = r(f)
        Next
        ' A row click copies neither rank nor branch back into the form: an empty one keeps the user's.
        For Each f In {"rank", "branch"}
            If r(f) <> "" Then user(f) = r(f)
        Next
        user("email") = email
        Db.Save()
        Return "User updated successfully"
    End Function

    <Action("DELETE_SOFT_USER")>
    Public Function DeleteSoftUser(r As Req) As String
        Return AdminDelete("users", r, "User deleted successfully")
    End Function

    <Action("GET_MEMBER_USER_BY_ID")>
    Public Function GetMemberUserById(r As Req) As String
        Dim user = AdminRow("users", r)
        Return Arr(If(user Is Nothing, New JObject() {}, {user}), "id", "name", "address", "phone", "email")
    End Function

    <Action("UPDATE_MEMBER_USER_PASSWORD")>
    Public Function UpdateMemberUserPassword(r As Req) As String
        Dim user = AdminRow("users", r)
        If user Is Nothing Then Return "Failed: user not found"
        If r("password") = "" Then Return "Failed: enter the new password"
        user("password") = r("password")
        Db.Save()
        Return "Password changed successfully"
    End Function

    ' ---- helpers ----

    ' The row of the table with the request's id and cid, or Nothing.
    Private Function AdminRow(table As String, r As Req) As JObject
        Return Db.Rows(table).FirstOrDefault(Function(x) Field(x, "id") = r("id") AndAlso Field(x, "cid") = r("cid"))
    End Function

    ' Deletes the row with the request's id and cid.
    Private Function AdminDelete(table As String, r As Req, message As String) As String
        Dim row = AdminRow(table, r)
        If row Is Nothing Then Return "Failed: not found"
        Db.Rows(table).Remove(row)
        Db.Save()
        Return message
    End Function

    Private Shared Function AdminNumber(s As String) As Decimal
        Dim v As Decimal
        Decimal.TryParse(s, NumberStyles.Number, CultureInfo.InvariantCulture, v)
        Return v
    End Function
End Class
