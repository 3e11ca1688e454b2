Imports System.Reflection
Imports ValdeZo

''' <summary>Savings accounts, their transactions, transfers, interest and AccountAutoInterest.</summary>
Public Class AccountsTests

    ''' <summary>
    ''' Goes the full way from login through the dashboards to the opening screen, so each lookup
    ''' and the save run in the logged-in session. M0001 has the intro code M0002, a Gold member,
    ''' and SB00001 already exists. The new account is therefore expected to take the next number,
    ''' SB00002, and to be stored Pending with a balance of 0.
    ''' </summary>
    <Fact>
    Public Sub OpeningFromTheMenuLooksUpAndSavesAPendingAccount()
        Using api As New Api()
            ' The member lookup is expected to put M0001's intro code, M0002, into executive_code.
            ' The second member exists so that Enter there can fill its name and rank.
            Member(api, "M0001", "Asha Rao", "M0002")
            Member(api, "M0002", "Ravi Kumar", "", "Gold")
            ' SB00001 serves twice: as the guarantor account looked up by number, and as the
            ' highest existing number, which SB00002 follows.
            Account(api, "SB00001", "500", "Approved", "M0002", "Ravi Kumar")
            Ui.Run(Async Function()
                       Dim login As New Login()
                       login.Show()
                       Assert.True(Await login.LoginAsync(GLobalData.APP_API, "admin@valdezo.example", "admin123"))
                       ' Clicking gunaBTN2 is expected to leave exactly one MainDashboard open.
                       ' Single throws if there are none or several, so the test fails here rather
                       ' than at a later lookup.
                       Application.OpenForms.OfType(Of Dashboard)().Single().gunaBTN2.PerformClick()
                       Dim md = Application.OpenForms.OfType(Of MainDashboard)().Single()
                       md.AccountOpeningEntryToolStripMenuItem.PerformClick()
                       Dim f = Application.OpenForms.OfType(Of BankAccountOpening)().Single()
                       ' The branch and account-type lists fill in after the form shows. Their
                       ' Text is set only once Head Office and at least one type are present.
                       Await Ui.Until(Function() f.branch.Items.Contains("Head Office") AndAlso f.account_type.Items.Count > 0)
                       f.branch.Text = "Head Office"
                       f.account_type.Text = "Savings"
                       f.member_code.Text = "M0001"
                       ' The test starts each lookup with Enter in its box, so the next field is
                       ' expected to fill only after PressEnter, not on typing.
                       PressEnter(f.member_code)
                       Await Ui.Until(Function() f.mname.Text = "Asha Rao" AndAlso f.executive_code.Text = "M0002")
                       PressEnter(f.executive_code)
                       Await Ui.Until(Function() f.associate_name.Text = "Ravi Kumar" AndAlso f.associate_rank.Text = "Gold")
                       f.guarntor_ac_no.Text = "SB00001"
                       PressEnter(f.guarntor_ac_no)
                       Await Ui.Until(Function() f.guarntor_name.Text = "Ravi Kumar")
                       f.Guna2Button6.PerformClick()
                       Await Ui.Until(Function() Ui.Messages.Contains("Account opened. A/C No: SB00002"))
                       ' The new row is found by its number rather than its position in the list.
                       Dim row = api.Rows("accounts").Single(Function(a) a("acc_no").ToString() = "SB00002")
                       Assert.Equal({"M0001", "Asha Rao", "Head Office", "Savings", "M0002", "Pending", "0"},
                                    {"member_code", "name", "branch", "account_type", "executive_code", "approval", "balance"}.Select(Function(k) row(k).ToString()))
                       ' New empties the form; saving it then shows the server's refusal.
                       f.Guna2Button5.PerformClick()
                       ' Checked without waiting: the New button is expected to clear the fields
                       ' within the click itself.
                       Assert.Equal("", f.mname.Text)
                       f.Guna2Button6.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Failed: enter the member code")
                       ' Still two rows: the refused save must not add an account.
                       Assert.Equal(2, api.Rows("accounts").Count)
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' Both accounts start Pending, so approve and reject each have a row to act on. After each
    ''' action the list is expected to show both accounts again, with the button just used hidden.
    ''' </summary>
    <Fact>
    Public Sub SearchListsApprovesRejectsPrintsAndOpensAnAccountForEditing()
        Using api As New Api()
            Account(api, "SB00001", "0", "Pending", "M0001", "Asha Rao")
            Account(api, "SB00002", "0", "Pending", "M0002", "Ravi Kumar")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = ValdeZo.My.MyProject.Forms.BankAccountSearch
                       f.Show()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2)
                       f.acc_no.Text = "SB00002"
                       f.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 1)
                       ' The search has narrowed the grid to SB00002, so row 0 is that account and
                       ' the approval message names it.
                       Ui.ClickCell(f.DataGridView1, 0)
                       f.acceptBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Account SB00002 approved" AndAlso Ui.Count(f.DataGridView1) = 2 AndAlso Not f.acceptBTN.Visible)
                       ' Once the full list is back, row 0 is SB00001 in this setup, which the
                       ' reject message confirms.
                       Ui.ClickCell(f.DataGridView1, 0)
                       f.rejectBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Account SB00001 rejected")
                       ' Read in insertion order: SB00001 rejected, SB00002 approved.
                       Assert.Equal({"Rejected", "Approved"}, api.Rows("accounts").Select(Function(a) a("approval").ToString()))
                       Await Ui.Until(Function() Not f.rejectBTN.Visible)
                       ' Row 1 is SB00002 again, the account that both print checks and the edit
                       ' below expect.
                       Ui.ClickCell(f.DataGridView1, 1)
                       f.printCheque.PerformClick()
                       Dim p = ValdeZo.My.MyProject.Forms.PrintForm
                       Await Ui.Until(Function() p.document.Text.StartsWith("CHEQUE") AndAlso p.document.Text.Contains("acc_no: SB00002"))
                       p.Close()
                       f.printBTN.PerformClick()
                       ' PrintForm is read again after Close. Closing a shown form disposes it,
                       ' and My.Forms then gives out a new default instance, which is the one the
                       ' passbook print fills.
                       p = ValdeZo.My.MyProject.Forms.PrintForm
                       Await Ui.Until(Function() p.document.Text.StartsWith("PASSBOOK") AndAlso p.document.Text.Contains("acc_no: SB00002"))
                       ' Edit A/c opens the opening screen in update mode on that account.
                       Try
                           ' Edit A/c is expected to open the opening screen's default instance on
                           ' SB00002, with its save button labelled UPDATE A/C. Saving there must
                           ' change the existing row rather than add a third.
                           f.editACBTN.PerformClick()
                           Dim o = ValdeZo.My.MyProject.Forms.BankAccountOpening
                           Await Ui.Until(Function() o.mname.Text = "Ravi Kumar" AndAlso o.account_type.Items.Count > 0)
                           Assert.Equal("UPDATE A/C", o.Guna2Button6.Text)
                           o.mname.Text = "Ravi K. Kumar"
                           o.Guna2Button6.PerformClick()
                           Await Ui.Until(Function() Ui.LastMessage() = "Account SB00002 updated successfully")
                           ' Index 1 is SB00002, by insertion order.
                           Assert.Equal("Ravi K. Kumar", api.Rows("accounts")(1)("name").ToString())
                           Assert.Equal(2, api.Rows("accounts").Count)
                       Finally
                           ' Runs even when an assertion above throws, so the value the edit left
                           ' in uid does not carry into later tests that use the opening form.
                           BankAccountOpening.uid = Nothing
                       End Try
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' Covers both lookups of the entry form and both directions of entry. A deposit is saved
    ''' Pending, and a withdrawal above the 1000 balance is refused. Pending entries do not move the
    ''' balance, so it stays at 1000.
    ''' </summary>
    <Fact>
    Public Sub TransactionEntryLooksUpAnAccountAndSavesPendingEntries()
        Using api As New Api()
            Account(api, "SB00001", "1000", "Approved", "M0001", "Asha Rao")
            ' CB-100 is the bank account the form's bank list must offer. It is added to the rows
            ' directly and then saved, unlike the helpers below, which go through Insert.
            api.Rows("banks").Add(New JObject From {{"id", "1"}, {"cid", "1"}, {"ac_no", "CB-100"}, {"bank_name", "State Bank"}, {"balance", "0"}})
            api.Host.Store.Save()
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = ValdeZo.My.MyProject.Forms.BankAccountTransactionEntry
                       f.Show()
                       Await Ui.Until(Function() f.bank_account.Items.Contains("CB-100"))
                       f.ac_search.Text = "SB09999"
                       PressEnter(f.ac_search)
                       ' SB09999 does not exist, and the message shown for it speaks of approval.
                       Await Ui.Until(Function() Ui.LastMessage() = "Please check details! [Account should be approved]")
                       f.member_search.Text = "M0001"
                       PressEnter(f.member_search)
                       ' A member search by M0001 is expected to fill both the member's name and
                       ' its account's balance of 1000.
                       Await Ui.Until(Function() f.mname.Text = "Asha Rao" AndAlso f.balance.Text = "1000")
                       f.ac_search.Text = "SB00001"
                       PressEnter(f.ac_search)
                       Await Ui.Until(Function() f.ac_no.Text = "SB00001" AndAlso f.ac_type.Text = "Savings")
                       f.bank_account.Text = "CB-100"
                       f.txn_mode.Text = "Offline"
                       f.txn_amount.Text = "250"
                       f.Guna2Button2.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Deposit of 250 saved for approval" AndAlso Ui.Count(f.DataGridView1) = 1)
                       ' Checking txn_type switches the entry to a withdrawal, and 5000 against
                       ' the 1000 balance must be refused.
                       f.txn_type.Checked = True
                       f.txn_amount.Text = "5000"
                       f.Guna2Button2.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage().StartsWith("Failed: the withdrawal is more than the balance"))
                       ' Only the deposit was kept, pending, and a pending entry leaves the balance alone.
                       Dim t = api.Rows("transactions").Single()
                       ' The values are compared exactly as stored, including the spelling
                       ' Diposit.
                       Assert.Equal({"Diposit", "250", "Pending", "Head Office", "CB-100"},
                                    {"txn_type", "txn_amount", "approval", "txn_branch", "bank_account"}.Select(Function(k) t(k).ToString()))
                       Assert.Equal("1000", api.Rows("accounts")(0)("balance").ToString())
                       ' Guna2Button1 is expected to empty the account, balance and amount boxes
                       ' and the grid at once, with no wait.
                       f.Guna2Button1.PerformClick()
                       Assert.Equal("", f.ac_no.Text & f.balance.Text & f.txn_amount.Text)
                       Assert.Equal(0, Ui.Count(f.DataGridView1))
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' Row 0 is expected to be the deposit first and then the 300 withdrawal. The balance runs 1000
    ''' + 500 = 1500, then 1500 − 300 = 1200. The last entry, a 5000 withdrawal, exceeds 1200 and
    ''' must stay Pending. last_txn_no ends at 2, one per approved entry, and the deposit's
    ''' current_balance changes from the inserted 1000 to 1500.
    ''' </summary>
    <Fact>
    Public Sub ApprovingPendingTransactionsMovesTheBalance()
        Using api As New Api()
            Account(api, "SB00001", "1000", "Approved", "M0001", "Asha Rao")
            Txn(api, "SB00001", "Diposit", "500")
            Txn(api, "SB00001", "Withdrawl", "300")
            Txn(api, "SB00001", "Withdrawl", "5000")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = ValdeZo.My.MyProject.Forms.BankAccountTransactionApproval
                       f.Show()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 3)
                       For Each expected In {"1500", "1200"}
                           ' Taken before the click, so the wait also requires the approved entry
                           ' to leave the grid.
                           Dim left = Ui.Count(f.DataGridView1) - 1
                           Ui.ClickCell(f.DataGridView1, 0)
                           f.aprove.PerformClick()
                           Await Ui.Until(Function() Ui.LastMessage() = "Transaction approved. Balance of SB00001: " & expected AndAlso Ui.Count(f.DataGridView1) = left)
                       Next
                       Ui.ClickCell(f.DataGridView1, 0)
                       f.aprove.PerformClick()
                       ' The refusal quotes the balance at that moment, 1200.
                       Await Ui.Until(Function() Ui.LastMessage() = "Failed: the withdrawal is more than the balance (1200)")
                       Dim acc = api.Rows("accounts")(0)
                       Assert.Equal({"1200", "2"}, {acc("balance").ToString(), acc("last_txn_no").ToString()})
                       Assert.Equal({"Approved", "Approved", "Pending"}, api.Rows("transactions").Select(Function(t) t("approval").ToString()))
                       Assert.Equal("1500", api.Rows("transactions")(0)("current_balance").ToString())
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' SB00001 starts with 1000 and SB00002 with 200. A 300 transfer leaves 700 and 500 and writes
    ''' a withdrawal and a deposit whose current_balance values are those new balances. The receiver
    ''' and amount checks are asserted right after the text is set, so they are expected to run as
    ''' the text changes.
    ''' </summary>
    <Fact>
    Public Sub TransferDebitsTheSenderCreditsTheReceiverAndIsRefusedBeyondTheBalance()
        Using api As New Api()
            Account(api, "SB00001", "1000", "Approved", "M0001", "Asha Rao")
            Account(api, "SB00002", "200", "Approved", "M0002", "Ravi Kumar")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = ValdeZo.My.MyProject.Forms.AccountToAccountTransfer
                       f.Show()
                       f.acc_no.Text = "SB09999"
                       PressEnter(f.acc_no)
                       Await Ui.Until(Function() Ui.LastMessage() = "Account not found!")
                       f.acc_no.Text = "SB00001"
                       PressEnter(f.acc_no)
                       Await Ui.Until(Function() f.sname.Text = "Asha Rao" AndAlso f.sbalance.Text = "1000")
                       f.racc_no.Text = "SB00001"
                       f.amount.Text = "10"
                       ' Sending to the sender's own account is refused and the receiver box is
                       ' emptied, with no Enter pressed.
                       Assert.Equal("Please enter valid account no!", Ui.LastMessage())
                       Assert.Equal("", f.racc_no.Text)
                       f.racc_no.Text = "SB00002"
                       PressEnter(f.racc_no)
                       Await Ui.Until(Function() f.rname.Text = "Ravi Kumar" AndAlso f.rbalance.Text = "200")
                       f.amount.Text = "1500"
                       ' 1500 is more than the sender's 1000, so the amount is refused and reset
                       ' to 0.
                       Assert.Equal("Please enter a valid amount!", Ui.LastMessage())
                       Assert.Equal("0", f.amount.Text)
                       f.amount.Text = "300"
                       f.acceptBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Amount 300 transferred from SB00001 to SB00002" AndAlso f.acc_no.Text = "")
                       Assert.Equal({"700", "500"}, api.Rows("accounts").Select(Function(a) a("balance").ToString()))
                       Assert.Equal({"Withdrawl 700", "Diposit 500"}, api.Rows("transactions").Select(Function(t) t("txn_type").ToString() & " " & t("current_balance").ToString()))
                       ' Before the sender's balance is loaded, or when it is no number, the amount is refused.
                       f.acc_no.Text = "SB00001"
                       f.amount.Text = "800"
                       Assert.Equal("Please enter a valid amount!|", Ui.LastMessage() & "|" & f.amount.Text)
                       PressEnter(f.acc_no)
                       Await Ui.Until(Function() f.sbalance.Text = "700")
                       ' With the balance of 700 loaded, text that is not a number is emptied as
                       ' well.
                       f.amount.Text = "abc"
                       Assert.Equal("", f.amount.Text)
                       ' A transfer the server refuses keeps what was entered.
                       f.racc_no.Text = "SB09999"
                       f.amount.Text = "100"
                       f.acceptBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Failed: receiver account not found")
                       ' The extra half second lets any delayed reset happen before the fields are
                       ' compared, so a late clearing would be caught.
                       Await Task.Delay(500)
                       Assert.Equal("SB00001|SB09999|100", f.acc_no.Text & "|" & f.racc_no.Text & "|" & f.amount.Text)
                       Assert.Equal({"700", "500"}, api.Rows("accounts").Select(Function(a) a("balance").ToString()))
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' Txn rows carry no id, yet the test expects the third insert at the top with ID 3. After the
    ''' SB00001 search, its withdrawal is expected above its deposit.
    ''' </summary>
    <Fact>
    Public Sub LedgerListsTheLastTransactionsSearchesByAccountAndPrintsAReceipt()
        Using api As New Api()
            Txn(api, "SB00001", "Diposit", "500")
            Txn(api, "SB00002", "Diposit", "700")
            Txn(api, "SB00001", "Withdrawl", "100")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = ValdeZo.My.MyProject.Forms.AccountTransactions
                       f.Show()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 3)
                       Assert.Equal("3", f.DataGridView1.Rows(0).Cells("ID").Value.ToString())
                       f.acc_no.Text = "SB00001"
                       f.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2)
                       Assert.Equal({"Withdrawl", "Diposit"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("Txn type").Value.ToString()))
                       ' The grid's last row is the oldest transaction, not an empty new row.
                       Ui.ClickCell(f.DataGridView1, f.DataGridView1.Rows.Count - 1)
                       Assert.Equal("1", f.uuid.Text)
                       ' The receipt is for the selected transaction: PrintForm's value is its id,
                       ' 1, and the text holds its amount of 500.
                       f.Guna2Button2.PerformClick()
                       Dim p = ValdeZo.My.MyProject.Forms.PrintForm
                       Await Ui.Until(Function() p.document.Text.StartsWith("MONEY_RECEIPT"))
                       Assert.Equal("1", p.value)
                       Assert.Contains("txn_amount: 500", p.document.Text)
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' Only the approved account is credited. At rate 6, SB00001's 1200 gains 6, which matches 1200
    ''' × 6 ÷ 100 ÷ 12, giving 1206. The Pending SB00002 keeps 1000 and gets no transaction.
    ''' </summary>
    <Fact>
    Public Sub AutoInterestCreditsApprovedAccountsAndRefusesAnEmptyRate()
        Using api As New Api()
            Account(api, "SB00001", "1200", "Approved", "M0001", "Asha Rao")
            Account(api, "SB00002", "1000", "Pending", "M0002", "Ravi Kumar")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = ValdeZo.My.MyProject.Forms.AccountAutoInterest
                       f.Show()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2)
                       f.payBTN.PerformClick()
                       ' Checked at once with no wait: an empty rate is refused and no transaction
                       ' is written.
                       Assert.Equal("Please enter a valid interest rate!", Ui.LastMessage())
                       Assert.Empty(api.Rows("transactions"))
                       f.rate.Text = "6"
                       f.payBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Interest paid to 1 accounts")
                       ' The grid is expected to reload with both accounts, with SB00001 first and
                       ' showing 1206.
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2 AndAlso f.DataGridView1.Rows(0).Cells("Balance").Value.ToString() = "1206")
                       Dim t = api.Rows("transactions").Single()
                       Assert.Equal({"SB00001", "Diposit", "6", "Interest", "Approved", "1206"},
                                    {"ac_no", "txn_type", "txn_amount", "title", "approval", "current_balance"}.Select(Function(k) t(k).ToString()))
                       Assert.Equal("1000", api.Rows("accounts")(1)("balance").ToString())
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' The form is expected to load its rates (fdyearly 7, group_loan_daily 0.06) and to derive the
    ''' FD monthly and daily figures as fdyearly is typed. Typing 12 gives 12 ÷ 12 = 1 monthly and a
    ''' daily figure shown as 0.03. Saving writes a single interests row, in which
    ''' group_loan_yearly, which this test never touches, is 14.
    ''' </summary>
    <Fact>
    Public Sub InterestMasterLoadsComputesAndSavesTheRates()
        Using api As New Api()
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = ValdeZo.My.MyProject.Forms.InterestMaster
                       f.Show()
                       Await Ui.Until(Function() f.fdyearly.Text = "7" AndAlso f.group_loan_daily.Text = "0.06")
                       f.fdyearly.Text = "12"
                       Assert.Equal({"1", "0.03"}, {f.fdmonthly.Text, f.fddaily.Text})
                       f.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Interest rates updated successfully")
                       Dim row = api.Rows("interests").Single()
                       Assert.Equal({"12", "1", "0.03", "14"}, {"fdyearly", "fdmonthly", "fddaily", "group_loan_yearly"}.Select(Function(k) row(k).ToString()))
                   End Function)
        End Using
    End Sub

    ' ---- helpers ----

    Private Shared Sub PressEnter(box As Control)
        ' OnKeyPress is Protected on Control, so the test reaches it by reflection. Invoking the
        ' base MethodInfo on the box still runs any override. Passing ChrW(13), the character
        ' Enter produces, runs the KeyPress handlers as a typed Enter would.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    ''' <summary>
    ''' Adds an Approved, Active member under cid 1. intro becomes its intro_code, which the opening
    ''' form is expected to show as the executive code, and rank defaults to empty.
    ''' </summary>
    Private Shared Sub Member(api As Api, code As String, name As String, intro As String, Optional rank As String = "")
        Dim row As New JObject From {{"cid", "1"}, {"member_code", code}, {"name", name}, {"intro_code", intro}, {"rank", rank},
                                     {"approval", "Approved"}, {"status", "Active"}, {"photo", ""}, {"signature", ""}}
        api.Host.Store.Insert("members", row)
    End Sub

    ''' <summary>
    ''' Every account added here is a Savings account at Head Office under cid 1, with last_txn_no
    ''' 0. Balance and approval are stored as strings, the form the assertions read them back in.
    ''' </summary>
    Private Shared Sub Account(api As Api, acc As String, balance As String, approval As String, code As String, name As String)
        Dim row As New JObject From {{"cid", "1"}, {"acc_no", acc}, {"member_code", code}, {"name", name}, {"branch", "Head Office"},
                                     {"account_type", "Savings"}, {"access_type", "Single"}, {"open_date", "2024-01-15"},
                                     {"approval", approval}, {"status", "Active"}, {"balance", balance}, {"last_txn_no", "0"}}
        api.Host.Store.Insert("accounts", row)
    End Sub

    ''' <summary>
    ''' Every transaction added here is Pending under cid 1, with a current_balance of 1000 and the
    ''' name Asha Rao whatever the account. A changed current_balance, such as the 1500 in the
    ''' approval test, can therefore only come from approving.
    ''' </summary>
    Private Shared Sub Txn(api As Api, acc As String, kind As String, amount As String)
        Dim row As New JObject From {{"cid", "1"}, {"ac_no", acc}, {"name", "Asha Rao"}, {"ac_type", "Savings"}, {"txn_type", kind},
                                     {"txn_amount", amount}, {"current_balance", "1000"}, {"approval", "Pending"}, {"status", "Active"},
                                     {"date", "2024-02-01"}, {"time", "10:00:00"}}
        api.Host.Store.Insert("transactions", row)
    End Sub
End Class
