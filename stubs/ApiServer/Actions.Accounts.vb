' Stand-in for the API server: interest rates (api-actions.md §4.1 GET_INTERESTS/UPDATE_INTERESTS),
' member savings accounts (§4.5), their transactions with the balance rules (§4.6), and the auto
' interest payment of missing-screens.md (PAY_AUTO_INTEREST). The server makes the account number;
' a deposit or withdrawal moves the balance only when approved; a transfer debits one account and
' credits the other at once; a withdrawal or transfer beyond the balance is refused.
Partial Public Class Actions

    Private Shared ReadOnly AccountsInterestFields As String() = {
        "fdyearly", "fdmonthly", "fddaily", "rdyearly", "rdmonthly", "rddaily", "drdyearly", "drdmonthly", "drddaily",
        "mrdyearly", "mrdmonthly", "mrddaily", "personal_loan_yearly", "personal_loan_monthly", "personal_loan_daily",
        "group_loan_yearly", "group_loan_monthly", "group_loan_daily"}

    ' Every field an account list or lookup reads (the union of §4.5).
    Private Shared ReadOnly AccountsRowFields As String() = {
        "id", "acc_no", "member_code", "branch", "account_type", "access_type", "form_no", "name", "gurdian",
        "address", "dob", "age", "pin_code", "state", "mobile", "phone", "nominee_name", "nominee_address",
        "nominee_dob", "nominee_age", "nominee_mobile", "nominee_phone", "nominee_id_proof", "nominee_id_proof_no",
        "nominee_relation", "open_date", "executive_code", "associate_code", "associate_rank", "frc",
        "guarntor_ac_no", "guarntor_name", "remarks", "approval", "status", "balance", "last_txn_date",
        "last_txn_no", "photo", "image", "signature"}

    ' Every field a transaction list reads (the union of §4.6).
    Private Shared ReadOnly AccountsTxnFields As String() = {
        "id", "ac_no", "name", "gurdian", "phone", "scheam", "ac_type", "access_type", "current_balance",
        "last_txn_no", "txn_type", "txn_amount", "txn_branch", "txn_mode", "bank_account", "remarks", "title",
        "approval", "date", "time"}

    Private Shared ReadOnly AccountsEditable As String() = {
        "branch", "open_date", "account_type", "access_type", "form_no", "name", "phone", "mobile", "gurdian",
        "address", "dob", "age", "pin_code", "state", "nominee_name", "nominee_address", "nominee_dob",
        "nominee_age", "nominee_mobile", "nominee_phone", "nominee_id_proof", "nominee_id_proof_no",
        "nominee_relation", "associate_code", "associate_rank", "guarntor_ac_no", "guarntor_name", "remarks"}

    ' ---- interest rates (§4.1) ----

    <Action("GET_INTERESTS")>
    Public Function GetInterests(r As Req) As String
        Return Arr(ByCid("interests", r), {"id"}.Concat(AccountsInterestFields).ToArray())
    End Function

    <Action("UPDATE_INTERESTS")>
    Public Function UpdateInterests(r As Req) As String
        Dim row = ByCid("interests", r).LastOrDefault()
        If row Is Nothing Then
            Db.Insert("interests", NewRow(r, AccountsInterestFields))
        Else
            For Each f In AccountsInterestFields
                row(f) = r(f)
            Next
            Db.Save()
        End If
        Return "Interest rates updated successfully"
    End Function

    ' ---- savings accounts (§4.5) ----

    <Action("INSERT_SAVINGS_ACC")>
    Public Function InsertSavingsAcc(r As Req) As String
        Dim code = r("member_code").Trim()
        If code = "" Then Return "Failed: enter the member code"
        Dim member = AccountsMember(r, code)
        If member Is Nothing Then Return "Failed: member " & code & " not found"
        Dim row = NewRow(r, "eid", "branch", "account_type", "access_type", "form_no", "name", "gurdian", "address",
                         "dob", "age", "pin_code", "state", "mobile", "phone", "nominee_name", "nominee_address",
                         "nominee_dob", "nominee_age", "nominee_mobile", "nominee_phone", "nominee_id_proof",
                         "nominee_id_proof_no", "nominee_relation", "open_date", "associate_code", "frc",
                         "associate_rank", "guarntor_ac_no", "guarntor_name", "remarks")
        row("member_code") = code
        If Field(row, "name") = "" Then row("name") = Field(member, "name")
        row("executive_code") = r("associate_code")
        row("approval") = If(r("approval") = "", "Pending", r("approval"))
        row("status") = If(r("status") = "", "Active", r("status"))
        row("balance") = "0"
        row("last_txn_no") = "0"
        row("last_txn_date") = ""
        ' The form never uploads its images: the member's are the account's.
        row("photo") = Field(member, "photo")
        row("image") = Field(member, "photo")
        row("signature") = Field(member, "signature")
        row("date") = Today()
        row("time") = Clock()
        row("acc_no") = AccountsNextNumber(r)
        Db.Insert("accounts", row)
        Return "Account opened. A/C No: " & Field(row, "acc_no")
    End Function

    <Action("UPDATE_BANK_AC_INFO")>
    Public Function UpdateBankAcInfo(r As Req) As String
        Dim row = ByCid("accounts", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Failed: account not found"
        For Each f In AccountsEditable
            ' The edit screen never refills its branch and type combos: keep what is stored.
            If r(f) <> "" OrElse Not {"branch", "account_type", "access_type"}.Contains(f) Then row(f) = r(f)
        Next
        row("executive_code") = r("associate_code")
        If r("photo") <> "" Then
            row("photo") = r("photo")
            row("image") = r("photo")
        End If
        Db.Save()
        Return "Account " & Field(row, "acc_no") & " updated successfully"
    End Function

    <Action("GET_BANK_AC_BY_UID_ID")>
    Public Function GetBankAcByUidId(r As Req) As String
        Dim rows = ByCid("accounts", r).Where(Function(x) Field(x, "id") = r("id")).ToList()
        If rows.Count = 0 Then Return "Failed"
        Dim result = JArray.Parse(Arr(rows, AccountsRowFields))
        ' The form sets open_date through CDate: send a date any culture reads.
        For Each o As JObject In result
            o("open_date") = AccountsIsoDate(Field(o, "open_date"))
        Next
        Return result.ToString(Formatting.None)
    End Function

    <Action("GET_ALL_BANK_ACCOUNTS")>
    Public Function GetAllBankAccounts(r As Req) As String
        Return Arr(ByCid("accounts", r), AccountsRowFields)
    End Function

    <Action("GET_ALL_SINGLE_ACCOUNT")>
    Public Function GetAllSingleAccount(r As Req) As String
        Dim acc = r("acc_no").Trim()
        Return Arr(ByCid("accounts", r).Where(Function(x) acc = "" OrElse AccountsSameNo(Field(x, "acc_no"), acc)), AccountsRowFields)
    End Function

    <Action("UPDATE_BAC_STATUS")>
    Public Function UpdateBacStatus(r As Req) As String
        Dim row = ByCid("accounts", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If row Is Nothing Then Return "Failed: account not found"
        row("approval") = r("approval")
        Db.Save()
        Return "Account " & Field(row, "acc_no") & " " & r("approval").ToLowerInvariant()
    End Function

    <Action("GET_ACC_DETAILS_SINGLE")>
    Public Function GetAccDetailsSingle(r As Req) As String
        Dim rows = AccountsApproved(r).Where(Function(x) AccountsSameNo(Field(x, "acc_no"), r("acc_no"))).ToList()
        If rows.Count = 0 Then Return "Failed"
        Return Arr(rows, AccountsRowFields)
    End Function

    <Action("GET_ACC_DETAILS_SINGLE_MEMBER_CODE")>
    Public Function GetAccDetailsSingleMemberCode(r As Req) As String
        Dim code = r("member_code").Trim()
        Dim rows = AccountsApproved(r).Where(Function(x) code <> "" AndAlso
            String.Equals(Field(x, "member_code"), code, StringComparison.OrdinalIgnoreCase)).ToList()
        If rows.Count = 0 Then Return "Failed"
        Return Arr(rows, AccountsRowFields)
    End Function

    <Action("GET_SENDER_AC_INFO")>
    Public Function GetSenderAcInfo(r As Req) As String
        Dim rows = AccountsApproved(r).Where(Function(x) AccountsSameNo(Field(x, "acc_no"), r("acc_no"))).ToList()
        If rows.Count = 0 Then Return "Failed"
        Return Arr(rows, AccountsRowFields)
    End Function

    <Action("GET_SINGLE_ACX_WITH_CODE")>
    Public Function GetSingleAcxWithCode(r As Req) As String
        Dim acc = If(r("ac_no") <> "", r("ac_no"), r("acc_no"))
        Dim rows = ByCid("accounts", r).Where(Function(x) AccountsSameNo(Field(x, "acc_no"), acc)).ToList()
        If rows.Count = 0 Then Return "Failed"
        Return Arr(rows, AccountsRowFields)
    End Function

    ' ---- transactions (§4.6) ----

    <Action("INSERT_BANK_TRANSACTION")>
    Public Function InsertBankTransaction(r As Req) As String
        Dim account = AccountsApproved(r).FirstOrDefault(Function(x) AccountsSameNo(Field(x, "acc_no"), r("ac_no")))
        If account Is Nothing Then Return "Failed: look up an approved account first"
        Dim amount = AccountsAmount(r("txn_amount"))
        If amount <= 0 Then Return "Failed: enter a valid amount"
        Dim kind = If(r("txn_type") = "Withdrawl", "Withdrawl", "Diposit")
        If kind = "Withdrawl" AndAlso amount > AccountsAmount(Field(account, "balance")) Then
            Return "Failed: the withdrawal is more than the balance (" & AccountsMoney(AccountsAmount(Field(account, "balance"))) & ")"
        End If
        Dim row = NewRow(r, "name", "gurdian", "phone", "ac_type", "access_type", "branch", "open_date", "last_txn_date",
                         "current_balance", "last_txn_no", "bank_account", "txn_branch", "txn_mode", "remarks")
        row("uid") = r("uid")
        row("ac_no") = Field(account, "acc_no")
        row("txn_type") = kind
        row("txn_amount") = AccountsMoney(amount)
        row("title") = If(kind = "Withdrawl", "Withdrawal", "Deposit")
        row("description") = ""
        row("charge") = "0"
        row("approval") = "Pending"
        row("status") = If(r("status") = "", "Active", r("status"))
        row("date") = Today()
        row("time") = Clock()
        Db.Insert("transactions", row)
        Return If(kind = "Withdrawl", "Withdrawal", "Deposit") & " of " & Field(row, "txn_amount") & " saved for approval"
    End Function

    <Action("GET_BANK_TRANSACTIONS")>
    <Action("GET_LAST_TRANSACTIONS_BY_AC")>
    Public Function GetBankTransactions(r As Req) As String
        Dim acc = r("acc_no")
        Return Arr(AccountsTxns(r).Where(Function(x) AccountsSameNo(Field(x, "ac_no"), acc)).Reverse(), AccountsTxnFields)
    End Function

    <Action("GET_PENDING_BANK_TRANSACTIONS")>
    Public Function GetPendingBankTransactions(r As Req) As String
        Return Arr(AccountsTxns(r).Where(Function(x) Field(x, "approval") = "Pending"), AccountsTxnFields)
    End Function

    <Action("GET_LAST_500_TRANSACTIONS")>
    Public Function GetLast500Transactions(r As Req) As String
        Return Arr(AccountsTxns(r).AsEnumerable().Reverse().Take(500), AccountsTxnFields)
    End Function

    <Action("UPDATE_TXN_STATUS_BY_ADMIN")>
    Public Function UpdateTxnStatusByAdmin(r As Req) As String
        Dim txn = ByCid("transactions", r).FirstOrDefault(Function(x) Field(x, "id") = r("id"))
        If txn Is Nothing Then Return "Failed: transaction not found"
        If Field(txn, "approval") <> "Pending" Then Return "Failed: this transaction is already " & Field(txn, "approval").ToLowerInvariant()
        Dim approval = If(r("approval") = "", "Approved", r("approval"))
        If approval <> "Approved" Then
            txn("approval") = approval
            Db.Save()
            Return "Transaction " & approval.ToLowerInvariant()
        End If
        Dim account = ByCid("accounts", r).FirstOrDefault(Function(x) AccountsSameNo(Field(x, "acc_no"), Field(txn, "ac_no")))
        If account Is Nothing Then Return "Failed: account " & Field(txn, "ac_no") & " not found"
        Dim amount = AccountsAmount(Field(txn, "txn_amount"))
        Dim balance = AccountsAmount(Field(account, "balance"))
        Dim withdrawal = Field(txn, "txn_type") = "Withdrawl"
        If withdrawal AndAlso amount > balance Then
            Return "Failed: the withdrawal is more than the balance (" & AccountsMoney(balance) & ")"
        End If
        balance += If(withdrawal, -amount, amount)
        AccountsPost(account, txn, balance)
        Dim bank = ByCid("banks", r).FirstOrDefault(Function(x) Field(x, "ac_no") <> "" AndAlso Field(x, "ac_no") = Field(txn, "bank_account"))
        If bank IsNot Nothing Then
            bank("balance") = AccountsMoney(AccountsAmount(Field(bank, "balance")) + If(withdrawal, -amount, amount))
        End If
        Db.Save()
        Return "Transaction approved. Balance of " & Field(account, "acc_no") & ": " & AccountsMoney(balance)
    End Function

    <Action("AC_TO_AC_TXN_ENTRY")>
    Public Function AcToAcTxnEntry(r As Req) As String
        Dim sender = AccountsApproved(r).FirstOrDefault(Function(x) AccountsSameNo(Field(x, "acc_no"), r("sender_ac_no")))
        Dim receiver = AccountsApproved(r).FirstOrDefault(Function(x) AccountsSameNo(Field(x, "acc_no"), r("receiver_ac_no")))
        If sender Is Nothing Then Return "Failed: sender account not found"
        If receiver Is Nothing Then Return "Failed: receiver account not found"
        If sender Is receiver Then Return "Failed: the sender and receiver accounts are the same"
        Dim amount = AccountsAmount(r("amount"))
        Dim charge = Math.Max(0D, AccountsAmount(r("charge")))
        If amount <= 0 Then Return "Failed: enter a valid amount"
        Dim senderBalance = AccountsAmount(Field(sender, "balance"))
        If amount + charge > senderBalance Then
            Return "Failed: the amount is more than the sender's balance (" & AccountsMoney(senderBalance) & ")"
        End If
        Dim debit = AccountsTransferRow(r, sender, "Withdrawl", amount, "Transfer to " & Field(receiver, "acc_no"))
        Dim credit = AccountsTransferRow(r, receiver, "Diposit", amount, "Transfer from " & Field(sender, "acc_no"))
        Db.Insert("transactions", debit)
        Db.Insert("transactions", credit)
        AccountsPost(sender, debit, senderBalance - amount - charge)
        AccountsPost(receiver, credit, AccountsAmount(Field(receiver, "balance")) + amount)
        Db.Save()
        Return "Amount " & AccountsMoney(amount) & " transferred from " & Field(sender, "acc_no") & " to " & Field(receiver, "acc_no")
    End Function

    ' ---- auto interest (missing-screens.md, AccountAutoInterest) ----

    <Action("PAY_AUTO_INTEREST")>
    Public Function PayAutoInterest(r As Req) As String
        Dim rate As Decimal
        If Not Decimal.TryParse(r("rate").Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, rate) OrElse rate <= 0 Then
            Return "Failed: enter a valid interest rate"
        End If
        Dim paid = 0
        For Each account In AccountsApproved(r).ToList()
            Dim balance = AccountsAmount(Field(account, "balance"))
            Dim interest = Math.Round(balance * rate / 100D / 12D, 2, MidpointRounding.AwayFromZero)
            If interest <= 0 Then Continue For
            Dim txn = AccountsTransferRow(r, account, "Diposit", interest, "Interest at " & AccountsMoney(rate) & "% a year")
            txn("title") = "Interest"
            txn("description") = "Interest"
            txn("txn_mode") = "Online"
            Db.Insert("transactions", txn)
            AccountsPost(account, txn, balance + interest)
            paid += 1
        Next
        Db.Save()
        Return "Interest paid to " & paid & " accounts"
    End Function

    ' ---- helpers ----

    ' Approved, active accounts of the request's company.
    Private Function AccountsApproved(r As Req) As IEnumerable(Of JObject)
        Return ByCid("accounts", r).Where(Function(x) Field(x, "approval") = "Approved" AndAlso
                                              (Field(x, "status") = "" OrElse Field(x, "status") = "Active"))
    End Function

    Private Function AccountsTxns(r As Req) As List(Of JObject)
        Dim list = ByCid("transactions", r).ToList()
        For Each t In list
            If Field(t, "scheam") = "" Then t("scheam") = Field(t, "ac_type")
        Next
        Return list
    End Function

    Private Function AccountsMember(r As Req, code As String) As JObject
        Return ByCid("members", r).FirstOrDefault(Function(x) String.Equals(Field(x, "member_code"), code, StringComparison.OrdinalIgnoreCase))
    End Function

    ' SB00001, SB00002, ... per company.
    Private Function AccountsNextNumber(r As Req) As String
        Dim last = 0
        For Each x In ByCid("accounts", r)
            Dim n As Integer
            Dim s = Field(x, "acc_no")
            If s.StartsWith("SB") AndAlso Integer.TryParse(s.Substring(2), n) AndAlso n > last Then last = n
        Next
        Return "SB" & (last + 1).ToString("00000", CultureInfo.InvariantCulture)
    End Function

    Private Shared Function AccountsSameNo(a As String, b As String) As Boolean
        Return a.Trim() <> "" AndAlso String.Equals(a.Trim(), If(b, "").Trim(), StringComparison.OrdinalIgnoreCase)
    End Function

    ' A money text as a number; 0 when empty or not a number.
    Private Shared Function AccountsAmount(s As String) As Decimal
        Dim v As Decimal
        If Decimal.TryParse(If(s, "").Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, v) Then Return v
        Return 0
    End Function

    Private Shared Function AccountsMoney(v As Decimal) As String
        Return v.ToString("0.##", CultureInfo.InvariantCulture)
    End Function

    Private Shared Function AccountsIsoDate(s As String) As String
        Dim d As DateTime
        If DateTime.TryParseExact(s, {"yyyy-MM-dd", "dd-MM-yyyy", "dd/MM/yyyy"}, CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse
           DateTime.TryParse(s, CultureInfo.GetCultureInfo("en-US"), DateTimeStyles.None, d) Then
            Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        End If
        Return Today()
    End Function

    ' An approved transaction row of an account (transfer legs, interest).
    Private Function AccountsTransferRow(r As Req, account As JObject, kind As String, amount As Decimal, remarks As String) As JObject
        Dim row As New JObject()
        row("cid") = r("cid")
        row("uid") = r("uid")
        row("ac_no") = Field(account, "acc_no")
        row("name") = Field(account, "name")
        row("gurdian") = Field(account, "gurdian")
        row("phone") = Field(account, "phone")
        row("ac_type") = Field(account, "account_type")
        row("scheam") = Field(account, "account_type")
        row("access_type") = Field(account, "access_type")
        row("branch") = r("tbranch")
        row("open_date") = Field(account, "open_date")
        row("last_txn_date") = Field(account, "last_txn_date")
        row("last_txn_no") = Field(account, "last_txn_no")
        row("txn_type") = kind
        row("bank_account") = ""
        row("txn_amount") = AccountsMoney(amount)
        row("txn_branch") = r("tbranch")
        row("txn_mode") = "Transfer"
        row("remarks") = remarks
        row("title") = If(r("title") = "", "Amount transfer", r("title"))
        row("description") = r("description")
        row("charge") = If(kind = "Withdrawl", r("charge"), "0")
        row("approval") = "Approved"
        row("status") = "Active"
        row("date") = Today()
        row("time") = Clock()
        Return row
    End Function

    ' Applies an approved transaction to its account: the new balance on both, and the account's
    ' last transaction date and running count.
    Private Sub AccountsPost(account As JObject, txn As JObject, balance As Decimal)
        account("balance") = AccountsMoney(balance)
        account("last_txn_date") = Today()
        Dim count As Integer
        Integer.TryParse(Field(account, "last_txn_no"), count)
        account("last_txn_no") = (count + 1).ToString(CultureInfo.InvariantCulture)
        txn("current_balance") = AccountsMoney(balance)
        txn("approval") = "Approved"
    End Sub
End Class
