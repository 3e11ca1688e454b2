Imports System.Reflection
Imports ValdeZo

''' <summary>
''' Each test builds its own Api, seeds rows into named collections, saves the store, then drives
''' the real forms inside Ui.Run and checks both the on-screen values and the stored rows. Disposing
''' the Api ends each test, and a Seed row's fields are chosen to match what the forms compute for a
''' Monthly, 2Y, 500 policy.
''' </summary>
Public Class PoliciesTests
    ' ---- helpers ----

    ''' <summary>A policy row as the stand-in keeps it (what PolicyEntry saves), with the given fields changed.</summary>
    Private Shared Function Seed(api As Api, id As String, ParamArray pairs As String()) As JObject
        ' The defaults hang together: id "1" gives policy_id POL00001, member code M1 and a
        ' 24-installment Monthly 2Y plan. That plan has installment_rest 24 and maturity 13200,
        ' which is 500 × 24 = 12000 plus 10% interest.
        Dim row As New JObject From {
            {"id", id}, {"cid", "1"}, {"policy_id", "POL0000" & id}, {"policy", "RD"}, {"branch_name", "Head Office"},
            {"collection_type", "Monthly"}, {"collection_amount", "500"}, {"installment_amt", "500"}, {"opening_amt", "0"},
            {"interest", "10"}, {"maturity_amt", "13200"}, {"maturity_duration", "2Y"}, {"member_code", "M" & id},
            {"member_name", "Member " & id}, {"ac_no", ""}, {"address", "Pune"}, {"mobile", "98000000" & id}, {"phone", ""},
            {"nominee_name", "N"}, {"nominee_relation", "Wife"}, {"nominee_address", "Pune"}, {"nominee_ac_no", ""},
            {"nominee_id_proof", "PAN"}, {"nominee_id_proof_no", "P1"}, {"executive_code", "E1"}, {"agent_name", "Agent"},
            {"agent_rank", "Manager"}, {"latefee", "0"}, {"collection_days", "24"}, {"date", Date.Today.ToString("yyyy-MM-dd")},
            {"time", "10:00:00"}, {"installment_paid", "0"}, {"installment_rest", "24"}, {"installment_due", "0"},
            {"approval", "Approved"}, {"status", "Active"}}
        ' The pairs are read as alternating field name and value, so ("collection_type", "Daily")
        ' overwrites that field. An odd count makes pairs(i + 1) run past the end and throw.
        For i = 0 To pairs.Length - 1 Step 2
            row(pairs(i)) = pairs(i + 1)
        Next
        ' The row is added to the in-memory collection first and then saved, so the app sees it
        ' when it reads the store.
        api.Rows("policies").Add(row)
        api.Host.Store.Save()
        Return row
    End Function

    ''' <summary>
    ''' Matches on the id text and returns Nothing when no row has it, which is how the delete test
    ''' checks for removal.
    ''' </summary>
    Private Shared Function Stored(api As Api, id As String) As JObject
        Return api.Rows("policies").FirstOrDefault(Function(x) x("id").ToString() = id)
    End Function

    ''' <summary>
    ''' Reads the column by its header name in the grid's display order, so the tests can assert
    ''' both contents and sort order.
    ''' </summary>
    Private Shared Function Column(grid As DataGridView, name As String) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(name).Value)).ToList()
    End Function

    ''' <summary>Clicks and waits until the handler's message box has been answered and closed.</summary>
    Private Shared Async Function Clicked(button As Button, message As String) As Task
        ' The count is taken before the click, so a new box is detected even when it repeats the
        ' previous message's text.
        Dim count = Ui.Messages.Count
        button.PerformClick()
        Await Ui.Until(Function() Ui.Messages.Count > count)
        Assert.Equal(message, Ui.LastMessage())
        ' Gives the rest of the click handler time to run after its box returns, such as writing
        ' the store, before the test reads the results.
        Await Task.Delay(300)
    End Function

    ' ---- jobs ----

    <Fact>
    Public Sub PolicyEntrySavesAPendingPolicyThatPolicyListLists()
        Using api As New Api()
            ' This member's intro_code E7 is the agent code used later, and its nominee_relation
            ' "Son" is what the form shows in relation.
            api.Rows("members").Add(New JObject From {{"id", "1"}, {"cid", "1"}, {"member_code", "M100"}, {"name", "Asha Rao"},
                {"gurdian", "R"}, {"address", "Pune"}, {"mobile", "9811111111"}, {"phone", ""}, {"nominee_name", "Ravi"},
                {"nominee_address", "Pune"}, {"nominee_relation", "Son"}, {"nominee_id_proof", "PAN"}, {"nominee_id_proof_no", "X1"},
                {"intro_code", "E7"}, {"rank", ""}})
            ' A second member whose member_code is E7 acts as the agent, so looking up agent code
            ' E7 fills in rank Manager.
            api.Rows("members").Add(New JObject From {{"id", "2"}, {"cid", "1"}, {"member_code", "E7"}, {"name", "Vik Agent"}, {"rank", "Manager"}})
            api.Host.Store.Save()
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.AddNewPolicyToolStripMenuItem.PerformClick()
                       Dim entry = ValdeZo.My.MyProject.Forms.PolicyEntry
                       Assert.True(entry.Visible)
                       ' Save with no member looked up is refused by the form.
                       Await Clicked(entry.saveBTN, "Please enter details!")
                       entry.member_code.Text = "M100"
                       ' The lookup is awaited directly, so the member fields are filled in before
                       ' the asserts read them.
                       Await entry.GET_USER_INFO_WITH_M_CODE_HTTP()
                       Assert.Equal("Asha Rao", entry.mname.Text)
                       Assert.Equal("Son", entry.relation.Text)
                       entry.agent_code.Text = "E7"
                       Await entry.GET_AGENT_INFO_HTTP()
                       Assert.Equal("Manager", entry.agent_rank.Text)
                       entry.policy.SelectedItem = "RD"
                       entry.collection_type.SelectedItem = "Monthly"
                       entry.maturity_duration.SelectedItem = "2Y"
                       entry.installment_amt.Text = "500"
                       entry.interest.Text = "10"
                       ' Monthly over 2Y gives 24 installments, and 500 × 24 = 12000 plus 10%
                       ' interest gives 13200.
                       Assert.Equal("24", entry.installment_total.Text)
                       Assert.Equal("13200", entry.maturity_amt.Text)
                       entry.collection_type.SelectedItem = "Daily"
                       entry.maturity_duration.SelectedItem = "1Y"
                       entry.installment_amt.Text = "20"
                       ' Daily over 1Y gives 365 installments, and 20 × 365 = 7300 plus 10% (730)
                       ' gives 8030.
                       Assert.Equal("365", entry.installment_total.Text)
                       Assert.Equal("8030", entry.maturity_amt.Text)
                       entry.saveBTN.PerformClick()
                       ' The wait matches only the start of the message, so the rest of its text
                       ' may vary.
                       Await Ui.Until(Function() Ui.LastMessage().StartsWith("Policy saved"))
                       Dim row = api.Rows("policies").Single()
                       ' A newly saved policy starts Pending with nothing paid, and its rest
                       ' equals the full installment total of 365.
                       Assert.Equal({"Pending", "0", "365", "E7", "20"}, {row("approval").ToString(), row("installment_paid").ToString(), row("installment_rest").ToString(), row("executive_code").ToString(), row("installment_amt").ToString()})

                       main.ManagePolicyToolStripMenuItem.PerformClick()
                       Dim list = ValdeZo.My.MyProject.Forms.PolicyList
                       Await Ui.Until(Function() list.DataGridView1.Rows.Count = 1)
                       Assert.Equal(row("policy_id").ToString(), Column(list.DataGridView1, "Policy id")(0))
                       Assert.Equal("Pending", Column(list.DataGridView1, "Approval")(0))
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub PolicyListSearchesApprovesRejectsDeletesAndPrints()
        Using api As New Api()
            ' Two pending policies give POL00001/M1 and POL00002/M2, so a search by member code
            ' can narrow the grid to one of them.
            Seed(api, "1", "approval", "Pending")
            Seed(api, "2", "approval", "Pending")
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       ' This menu item opens the same PolicyList form as Manage Policy.
                       main.PolicyRenewalToolStripMenuItem1.PerformClick()
                       Dim list = ValdeZo.My.MyProject.Forms.PolicyList
                       Dim grid = list.DataGridView1
                       Await Ui.Until(Function() grid.Rows.Count = 2)
                       list.member_code.Text = "M2"
                       list.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() grid.Rows.Count = 1)
                       Assert.Equal("POL00002", Column(grid, "Policy id")(0))
                       ' Selecting a row is what makes the per-row action buttons appear.
                       Ui.ClickCell(grid, 0)
                       Assert.True(list.approve_btn.Visible AndAlso list.deleteBTN.Visible AndAlso list.renewBTN.Visible)
                       Await Clicked(list.approve_btn, "Policy Approved")
                       Assert.Equal("Approved", Stored(api, "2")("approval").ToString())
                       ' Reject acts on the same selected row right after Approve, so the stored
                       ' approval is simply overwritten.
                       Await Clicked(list.reject_btn, "Policy Rejected")
                       Assert.Equal("Rejected", Stored(api, "2")("approval").ToString())
                       list.printBTN.PerformClick()
                       Dim print = ValdeZo.My.MyProject.Forms.PrintForm
                       Await Ui.Until(Function() print.document.Text.Contains("policy_id: POL00002"))
                       Assert.StartsWith("POLICY_INFO", print.document.Text)
                       ' Ui.Answer presets the reply to the confirmation box, and No must leave
                       ' the record in place.
                       Ui.Answer = DialogResult.No
                       Await Clicked(list.deleteBTN, "Are you sure you want to delete this record?")
                       Assert.NotNull(Stored(api, "2"))
                       Ui.Answer = DialogResult.Yes
                       ' With Yes preset, the handler shows more than one box, so the test waits
                       ' on the grid instead of using Clicked.
                       list.deleteBTN.PerformClick()
                       Await Ui.Until(Function() grid.Rows.Count = 1 AndAlso Column(grid, "Policy id")(0) = "POL00001")
                       Assert.Null(Stored(api, "2"))
                       ' The deleted notice is looked for anywhere in the message log, not just as
                       ' the last message.
                       Assert.Contains("Policy deleted", Ui.Messages)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub EmployeeSeesNoApproveOrDelete()
        Using api As New Api()
            Seed(api, "1")
            Ui.Run(Async Function()
                       ' Logs in with the employee role, whose row actions are limited to renew
                       ' and edit.
                       Dim main = Await Ui.EnterMain("employee@valdezo.example", "employee123")
                       main.ManagePolicyToolStripMenuItem.PerformClick()
                       Dim list = ValdeZo.My.MyProject.Forms.PolicyList
                       Await Ui.Until(Function() list.DataGridView1.Rows.Count = 1)
                       Ui.ClickCell(list.DataGridView1, 0)
                       Assert.True(list.renewBTN.Visible AndAlso list.edtBTN.Visible)
                       Assert.False(list.approve_btn.Visible OrElse list.reject_btn.Visible OrElse list.deleteBTN.Visible)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub PolicyEditLoadsThePolicyAndSavesChanges()
        Using api As New Api()
            Seed(api, "1")
            Seed(api, "2", "collection_type", "Daily", "maturity_duration", "1Y", "policy", "DRD")
            Ui.Run(Async Function()
                       ' Logs in through the Api and opens a fresh PolicyList, bypassing the main
                       ' menu.
                       Assert.True(Await api.LoginAs("admin@valdezo.example", "admin123"))
                       Dim list As New PolicyList()
                       list.Show()
                       Await Ui.Until(Function() list.DataGridView1.Rows.Count = 2)
                       ' Row index 1 is the second seeded policy, POL00002, since the grid shows
                       ' both rows in seed order.
                       Ui.ClickCell(list.DataGridView1, 1)
                       list.edtBTN.PerformClick()
                       Dim edit = ValdeZo.My.MyProject.Forms.PolicyEdit
                       ' A member code of M2 is taken as the sign that the edit form has finished
                       ' loading the policy.
                       Await Ui.Until(Function() edit.member_code.Text = "M2")
                       Assert.Equal({"DRD", "Daily", "1Y", "500", "Member 2"}, {edit.policy.Text, edit.collection_type.Text, edit.maturity_duration.Text, edit.installment_amt.Text, edit.mname.Text})
                       edit.maturity_duration.SelectedItem = "2Y"
                       edit.installment_amt.Text = "50"
                       edit.saveBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Policy updated successfully")
                       Dim row = Stored(api, "2")
                       ' Daily over 2Y recomputes the rest as 2 × 365 = 730, while the member code
                       ' stays unchanged.
                       Assert.Equal({"50", "2Y", "730", "M2"}, {row("installment_amt").ToString(), row("maturity_duration").ToString(), row("installment_rest").ToString(), row("member_code").ToString()})
                       ' Policy 1 keeps its 500, which shows that the update touched only the
                       ' edited row.
                       Assert.Equal("500", Stored(api, "1")("installment_amt").ToString())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub PolicyRenewRenewsTheDueInstallmentsAndAdvancesPaidAndRest()
        Using api As New Api()
            ' Monthly since 3 months ago: 4 installments fallen due, 1 paid, so 3 due.
            Seed(api, "1", "date", Date.Today.AddMonths(-3).ToString("yyyy-MM-dd"), "installment_paid", "1", "installment_rest", "23")
            ' This policy is Daily at 20, with its date 9 days back and nothing paid, which the
            ' renew form treats as 10 installments due.
            Seed(api, "2", "collection_type", "Daily", "installment_amt", "20", "date", Date.Today.AddDays(-9).ToString("yyyy-MM-dd"))
            ' The single bank account starts at 1000, so the deposit made later can be checked
            ' against it.
            api.Rows("banks").Add(New JObject From {{"id", "1"}, {"cid", "1"}, {"ac_no", "111222"}, {"bank_name", "SBI"}, {"balance", "1000"}})
            api.Host.Store.Save()
            Ui.Run(Async Function()
                       Assert.True(Await api.LoginAs("admin@valdezo.example", "admin123"))
                       Dim list As New PolicyList()
                       list.Show()
                       Await Ui.Until(Function() list.DataGridView1.Rows.Count = 2)
                       Ui.ClickCell(list.DataGridView1, 0)
                       list.renewBTN.PerformClick()
                       Dim renew = ValdeZo.My.MyProject.Forms.PolicyRenew
                       ' The test waits for both the policy fields and the bank list, since both
                       ' load before renewal is possible.
                       Await Ui.Until(Function() renew.policy_id.Text = "POL00001" AndAlso renew.bank_ac.Items.Count = 1)
                       ' Three installments are due at 500 each, giving a total payable of 3 × 500
                       ' = 1500.
                       Assert.Equal({"3", "1", "23", "1500"}, {renew.due_amount.Text, renew.installment_paid.Text, renew.installment_rest.Text, renew.totalPaybale.Text})
                       renew.installments.Text = "2"
                       ' Choosing 2 installments recomputes the total as 2 × 500 = 1000.
                       Assert.Equal("1000", renew.totalPaybale.Text)
                       ' Another policy by its policy id: 10 days since its date, none paid.
                       renew.policy_id_search.Text = "POL00002"
                       renew.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() renew.policy_id.Text = "POL00002")
                       ' Ten installments due at 20 each gives a total payable of 200.
                       Assert.Equal({"10", "200"}, {renew.due_amount.Text, renew.totalPaybale.Text})
                       renew.policy_id_search.Text = "NOPE"
                       ' An unknown policy id produces this error box, and the form keeps running.
                       Await Clicked(renew.Guna2Button1, "Error: OK")
                       renew.policy_id_search.Text = "POL00001"
                       renew.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() renew.policy_id.Text = "POL00001")
                       ' The installment count is entered again because reloading POL00001 resets
                       ' the form.
                       renew.installments.Text = "2"
                       renew.paymentMode.SelectedItem = "Offline"
                       renew.bank_ac.SelectedIndex = 0
                       renew.renewBTN.PerformClick()
                       ' A successful renewal closes and disposes the form.
                       Await Ui.Until(Function() renew.IsDisposed)
                       Assert.Equal("Success", Ui.LastMessage())
                       Dim row = Stored(api, "1")
                       ' Paid goes from 1 + 2 = 3 and rest from 23 − 2 = 21.
                       Assert.Equal({"3", "21"}, {row("installment_paid").ToString(), row("installment_rest").ToString()})
                       Dim txn = api.Rows("policy_txns").Single()
                       ' The transaction links to the policy row id, records 2 installments worth
                       ' 1000 and stores the chosen bank's ac_no as the deposit account.
                       Assert.Equal({"1", "1000", "2", "111222"}, {txn("policy_ref").ToString(), txn("collection_amt").ToString(), txn("installment_count").ToString(), txn("diposit_account").ToString()})
                       ' An offline payment into the bank raises its balance from 1000 + 1000 =
                       ' 2000.
                       Assert.Equal("2000", api.Rows("banks")(0)("balance").ToString())

                       ' Opened again: 1 still due; Print shows this policy's renewals.
                       Ui.ClickCell(list.DataGridView1, 0)
                       list.renewBTN.PerformClick()
                       ' The form is fetched again because the earlier instance was disposed, and
                       ' My.Forms hands out a new one.
                       renew = ValdeZo.My.MyProject.Forms.PolicyRenew
                       Await Ui.Until(Function() renew.policy_id.Text = "POL00001")
                       ' Of the 3 installments due before renewal, 2 were paid, leaving 1 due.
                       Assert.Equal({"1", "3", "21"}, {renew.due_amount.Text, renew.installment_paid.Text, renew.installment_rest.Text})
                       renew.edtBTN.PerformClick()
                       Dim print = ValdeZo.My.MyProject.Forms.PrintForm
                       Await Ui.Until(Function() print.document.Text.Contains("collection_amt: 1000"))
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub PolicyRenewalTransactionsListsTheRenewalsNewestFirst()
        Using api As New Api()
            ' Both transactions share the same date and time, so their listed order cannot come
            ' from the date.
            For Each t In {New String() {"1", "POL00001", "500"}, New String() {"2", "POL00002", "40"}}
                api.Rows("policy_txns").Add(New JObject From {{"id", t(0)}, {"cid", "1"}, {"policy_ref", t(0)}, {"policy_id", t(1)},
                    {"policy", "RD"}, {"member_code", "M" & t(0)}, {"member_name", "Member"}, {"executive_code", "E1"},
                    {"member_phone", "98"}, {"collection_type", "Monthly"}, {"collection_amt", t(2)}, {"latefee", "0"},
                    {"date", "2024-01-15"}, {"time", "10:00:00"}})
            Next
            api.Host.Store.Save()
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.PolicyRenewalTransactionsToolStripMenuItem.PerformClick()
                       Dim form = ValdeZo.My.MyProject.Forms.PolicyRenewalTransactions
                       Await Ui.Until(Function() form.DataGridView1.Rows.Count = 2)
                       ' The transaction added second is listed first.
                       Assert.Equal({"POL00002", "POL00001"}, Column(form.DataGridView1, "Policy id"))
                       Assert.Equal({"40", "500"}, Column(form.DataGridView1, "Collection amt"))
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub MaturityListShowsApprovedPoliciesMaturedByThePickedDate()
        Using api As New Api()
            ' Dated 2020-03-01 with 1Y, this policy matures on 2021-03-01, which is before the
            ' default picked date.
            Seed(api, "1", "date", "2020-03-01", "maturity_duration", "1Y")
            ' Starting today with 5Y, this policy only falls inside the list once the picked date
            ' is moved past five years out.
            Seed(api, "2", "date", Date.Today.ToString("yyyy-MM-dd"), "maturity_duration", "5Y")
            ' This policy has matured, but it is excluded because it is still Pending.
            Seed(api, "3", "date", "2020-03-01", "maturity_duration", "1Y", "approval", "Pending")
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.MaturityMasterToolStripMenuItem.PerformClick()
                       Dim form = ValdeZo.My.MyProject.Forms.MaturityList
                       ' The wait is for any rows at all, and the next line then checks that
                       ' exactly one is shown.
                       Await Ui.Until(Function() form.DataGridView1.Rows.Count > 0)
                       Assert.Equal({"POL00001"}, Column(form.DataGridView1, "Policy id"))
                       Assert.Equal("2021-03-01", Column(form.DataGridView1, "Maturity date")(0))
                       ' Six years ahead covers policy 2's maturity five years from today, so it
                       ' joins the list after POL00001.
                       form.maturity_date.Value = Date.Today.AddYears(6)
                       form.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() form.DataGridView1.Rows.Count = 2)
                       Assert.Equal({"POL00001", "POL00002"}, Column(form.DataGridView1, "Policy id"))
                   End Function)
        End Using
    End Sub
End Class
