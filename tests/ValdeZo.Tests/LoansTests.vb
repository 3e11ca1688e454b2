Imports System.Globalization
Imports System.Reflection
Imports ValdeZo.My

' The loan screens against the API stand-in: loan types, personal loans, their EMIs and
' ledger, group loans, their members and EMIs.
Public Class LoansTests
    ''' <summary>
    ''' The fixed en-US culture gives the long weekday, month, day and year form whatever the
    ''' machine's culture, and AddLoan stores this string as each seeded loan's start date.
    ''' </summary>
    Private Shared ReadOnly Today As String = DateTime.Today.ToString("dddd, MMMM d, yyyy", CultureInfo.GetCultureInfo("en-US"))

    <Fact>
    Public Sub LoanMastersListAndAddTypesFromTheMenu()
        Using api As New Api()
            ' The body runs on the shared WinForms thread, where the forms' awaits resume. When it
            ' ends, Run closes every form and drops the default instances.
            Ui.Run(Async Function()
                       ' A new Login is driven through its own button, unlike LoginAs, so the
                       ' click path from Login to Dashboard to MainDashboard is what gets tested.
                       Dim login As New ValdeZo.Login()
                       login.Show()
                       login.usernameLogin.Text = "admin@valdezo.example"
                       login.passwordLogin.Text = "admin123"
                       login.loginBTN.PerformClick()
                       ' The button's handler does not return its task, so the test polls until
                       ' the Dashboard it opens appears.
                       Await Ui.Until(Function() Application.OpenForms.OfType(Of ValdeZo.Dashboard)().Any())
                       Application.OpenForms.OfType(Of ValdeZo.Dashboard)().Single().gunaBTN2.PerformClick()
                       ' The menu item is expected to show MainDashboard's LoanMaster, which is
                       ' then read back through its default instance.
                       MyProject.Forms.MainDashboard.LoanMasterToolStripMenuItem.PerformClick()
                       Dim one = MyProject.Forms.LoanMaster
                       one.title.Text = "Personal" : one.interest.Text = "12"
                       one.Guna2Button1.PerformClick()
                       ' Saving and reloading the grid are asynchronous, so the test waits for the
                       ' one saved row before checking the message.
                       Await Ui.Until(Function() Ui.Count(one.DataGridView1) = 1)
                       Assert.Equal("Loan type saved.", Ui.LastMessage())
                       ' A second click with nothing typed must be refused, so the save must have
                       ' cleared the title field.
                       one.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Please enter the loan type's title.")

                       MyProject.Forms.MainDashboard.GroupLoanMasterToolStripMenuItem1.PerformClick()
                       Dim group = MyProject.Forms.GroupLoanMaster
                       ' A count of 0 is already true before the list loads, so the test first
                       ' waits for a DataSource. Only then does 0 show that the Single type saved
                       ' above is filtered out of the group list.
                       Await Ui.Until(Function() group.DataGridView1.DataSource IsNot Nothing)
                       Assert.Equal(0, Ui.Count(group.DataGridView1))
                       group.title.Text = "Self Help" : group.interest.Text = "14"
                       group.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.Count(group.DataGridView1) = 1)
                       Assert.Equal("Self Help", group.DataGridView1.Rows(0).Cells("Title").Value)
                       ' Both screens write to the same loan_types table, told apart only by
                       ' "type", in the order they were saved.
                       Assert.Equal({"Single", "Group"}, api.Rows("loan_types").Select(Function(t) t("type").ToString()))
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' The test checks the derived figures with numbers traced through the entry form, then the
    ''' saved row.
    ''' </summary>
    <Fact>
    Public Sub LoanEntryLooksUpComputesAndSavesAPendingLoan()
        Using api As New Api()
            Seed(api)
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = MyProject.Forms.LoanEntry
                       f.Show()
                       ' Only the Single type of the two seeded types fills this combo, so it
                       ' holds exactly one item.
                       Await Ui.Until(Function() f.loan_type.Items.Count = 1)
                       ' Pressing save with no type, member or amount must bring up the details
                       ' prompt.
                       f.Guna2Button2.PerformClick()
                       Assert.Equal("Please enter details!", Ui.LastMessage())
                       f.loan_type.SelectedIndex = 0
                       ' Choosing a type copies that type's rate (12) into the interest box.
                       Await Ui.Until(Function() f.interest.Text = "12")
                       f.member_code.Text = "M001"
                       ' The lookup is awaited directly so its results are in place before the
                       ' asserts. M001 was seeded with intro code E001, which becomes the agent
                       ' code.
                       Await f.GET_USER_INFO_WITH_M_CODE_HTTP()
                       Assert.Equal("Asha Rao", f.mname.Text)
                       Assert.Equal("E001", f.agent_code.Text)
                       ' The agent lookup turns E001 into the agent seeded by Seed.
                       Await f.GET_AGENT_INFO_HTTP()
                       Assert.Equal("Ravi Kumar", f.agent_name.Text)
                       f.amount.Text = "10000"
                       f.installment_type.SelectedItem = "Monthly"
                       f.loan_for.SelectedItem = "2Y"
                       ' The interest is flat: 10000 at 12% is 1200, whatever the term, so the
                       ' total is 11200. 2Y monthly gives 24 installments; one is counted paid at
                       ' entry, leaving 23. The EMI is 11200 / 24 = 466.666…, shown as 466.67.
                       Assert.Equal({"24", "1", "23", "11200", "466.67"}, {f.installment_total.Text, f.installment_paid.Text, f.installment_rest.Text, f.total_collection.Text, f.emi.Text})
                       f.Guna2Button2.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage().StartsWith("Loan saved"))
                       ' The first loan gets the ID LN00001: a prefix and a five-digit,
                       ' zero-padded counter.
                       Assert.Equal("Loan saved. Loan ID: LN00001", Ui.LastMessage())
                       Dim loan = api.Rows("loans").Single()
                       ' A new loan is stored as Pending, with the type's title as loan_type and
                       ' the looked-up agent as executive_code.
                       Assert.Equal({"Pending", "466.67", "24", "Personal", "E001"}, {loan("approval"), loan("emi"), loan("installment_total"), loan("loan_type"), loan("executive_code")}.Select(Function(v) v.ToString()))
                       Assert.Equal(DateTime.Today.AddYears(2).ToString("yyyy-MM-dd"), loan("end_date").ToString())
                       ' A daily loan: 365 installments a year.
                       f.installment_type.SelectedItem = "Daily"
                       ' 1Y daily gives 365 installments and 364 left. The total is still 11200
                       ' because the interest is flat, and 11200 / 365 = 30.684… is shown as
                       ' 30.68.
                       f.loan_for.SelectedItem = "1Y"
                       Assert.Equal({"365", "364", "11200", "30.68"}, {f.installment_total.Text, f.installment_rest.Text, f.total_collection.Text, f.emi.Text})
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' The seeded loans are LN00001 and LN00002 for M001 and LN00003 for M002, all Pending.
    ''' </summary>
    <Fact>
    Public Sub LoanSearchApprovesRejectsDeletesAndEdits()
        Using api As New Api()
            Seed(api)
            AddLoan(api, "LN00001", "M001", "Pending")
            AddLoan(api, "LN00002", "M001", "Pending")
            AddLoan(api, "LN00003", "M002", "Pending")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = MyProject.Forms.LoanSearch
                       f.Show()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 3)
                       ' A member code with no loans is expected to bring up a bare "Error" box.
                       f.member_code.Text = "M099"
                       f.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Error")
                       f.member_code.Text = "M002"
                       f.Guna2Button1.PerformClick()
                       ' Filtering by M002 leaves only LN00003.
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 1)
                       ' ClickCell raises the grid's own click event, so the form's handler takes
                       ' the loan from the clicked row.
                       Ui.ClickCell(f.DataGridView1, 0)
                       f.deleteBTN.PerformClick()
                       ' After the delete the grid shows the two remaining M001 loans, so the
                       ' reload is not kept to M002.
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2)
                       Assert.Equal("Loan LN00003 deleted.", Ui.LastMessage())
                       Ui.ClickCell(f.DataGridView1, 0)
                       f.approve_btn.PerformClick()
                       ' The message and the grid's reload come separately, so each one is waited
                       ' for.
                       Await Ui.Until(Function() Ui.LastMessage() = "Loan approved.")
                       Await Ui.Until(Function() f.DataGridView1.Rows(0).Cells("Approval").Value.ToString() = "Approved")
                       Ui.ClickCell(f.DataGridView1, 1)
                       f.reject_btn.PerformClick()
                       ' The rejected loan stays listed with "Reject", and the count stays 2.
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2 AndAlso f.DataGridView1.Rows(1).Cells("Approval").Value.ToString() = "Reject")

                       ' The loan keeps its own rate and total when its type's rate has changed since.
                       api.Rows("loan_types")(0)("interest") = "15"
                       ' Row 0 here is LN00001, approved above. Its type's rate was just raised to
                       ' 15.
                       Ui.ClickCell(f.DataGridView1, 0)
                       f.edtBTN.PerformClick()
                       Dim edit = MyProject.Forms.PersonalLoanEdit
                       ' The edit form fills asynchronously; the stored rate 12 shows, not the
                       ' type's current 15.
                       Await Ui.Until(Function() edit.amount.Text = "10000" AndAlso edit.interest.Text = "12")
                       Assert.Equal("11200", edit.total_collection.Text)
                       Assert.Equal({"Personal", "Monthly", "1Y", "M001"}, {edit.loan_type.Text, edit.installment_type.Text, edit.loan_for.Text, edit.member_code.Text})
                       ' The member lookup is awaited directly so the member fields are filled
                       ' before the save.
                       Await edit.GET_USER_INFO_WITH_M_CODE_HTTP()
                       edit.amount.Text = "20000"
                       edit.loan_for.SelectedItem = "2Y"
                       edit.calculate.PerformClick()
                       ' 20000 at 12% is 2400, so the total is 22400. Over 24 months that is
                       ' 933.333…, shown as 933.33, with 23 installments left.
                       Assert.Equal({"24", "23", "933.33"}, {edit.installment_total.Text, edit.installment_rest.Text, edit.emi.Text})
                       edit.Guna2Button2.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage().StartsWith("Loan LN00001 updated"))
                       Dim loan = api.Rows("loans").First()
                       ' The update sets the loan back to Pending even though it had been
                       ' approved, and recomputes the end date as today plus two years.
                       Assert.Equal({"20000", "933.33", "2Y", "Pending", DateTime.Today.AddYears(2).ToString("yyyy-MM-dd")},
                                    {loan("amount"), loan("emi"), loan("duration"), loan("approval"), loan("end_date")}.Select(Function(v) v.ToString()))
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' LN00001 and LN00002 are approved and LN00003 is pending. Only approved loans are expected in
    ''' this list.
    ''' </summary>
    <Fact>
    Public Sub LoanApprovalDistributesAndPaysEmiAdvancingPaidAndRest()
        Using api As New Api()
            Seed(api)
            AddLoan(api, "LN00001", "M001", "Approved")
            AddLoan(api, "LN00002", "M002", "Approved")
            AddLoan(api, "LN00003", "M001", "Pending")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = MyProject.Forms.LoanApproval
                       f.Show()
                       ' Two rows show that the pending LN00003 is left out.
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2)
                       f.member_code.Text = "M001"
                       f.Guna2Button1.PerformClick()
                       ' M001 has one approved loan, LN00001.
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 1)
                       Ui.ClickCell(f.DataGridView1, 0)
                       f.loanDistributed.PerformClick()
                       ' After distribution the list reloads unfiltered, so it shows 2 rows, with
                       ' LN00001 first and marked Distributed.
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2 AndAlso f.DataGridView1.Rows(0).Cells("Disbursement").Value.ToString() = "Distributed")
                       ' Messages(0) is the first box of this test, because Run clears Messages
                       ' before the body.
                       Assert.Equal("Loan distributed.", Ui.Messages(0))

                       f.payEMI.PerformClick()
                       Dim pay = MyProject.Forms.LoanEMiPayment
                       ' The payment form fills from the selected loan and loads the single seeded
                       ' bank account.
                       Await Ui.Until(Function() pay.policy_id.Text = "LN00001" AndAlso pay.bank_ac.Items.Count = 1)
                       ' The expected values come from AddLoan: EMI 1000, none due, 1 paid and 11
                       ' left.
                       Assert.Equal({"Personal", "Asha Rao", "1000", "0", "1", "11"}, {pay.policy.Text, pay.member_name.Text, pay.installment_amt.Text, pay.due_amount.Text, pay.installment_paid.Text, pay.installment_rest.Text})
                       pay.installments.Text = "2"
                       ' The total is 2 installments × 1000 = 2000.
                       Assert.Equal("2000", pay.totalPaybale.Text)
                       pay.bank_ac.SelectedIndex = 0
                       pay.renewBTN.PerformClick()
                       ' The payment advances paid from 1 to 3 and rest from 11 to 9.
                       Await Ui.Until(Function() pay.installment_paid.Text = "3")
                       Assert.Equal("9", pay.installment_rest.Text)
                       Assert.Equal("EMI payment saved: 2 installment(s), 2000, on loan LN00001.", Ui.LastMessage())
                       Dim emi = api.Rows("loan_emis").Single()
                       ' The payment row records the chosen account's ac_no, SB-001, as
                       ' "received".
                       Assert.Equal({"LN00001", "2000", "2", "SB-001"}, {emi("loan_id"), emi("total_pid"), emi("installments"), emi("received")}.Select(Function(v) v.ToString()))
                       ' More installments than are left are refused.
                       pay.installments.Text = "10"
                       ' Asking for 10 when 9 remain must be refused, naming the count left.
                       pay.renewBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Only 9 installment(s) are left on loan LN00001.")
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' This test needs no Seed: the ledger reads loan_emis rows, which are added directly.
    ''' </summary>
    <Fact>
    Public Sub LoanAccountLedgerListsEmiPaymentsAndSearchesByLoanId()
        Using api As New Api()
            ' LN00001 appears twice, so there are three rows in all but one match for LN00002. The
            ' ids 1, 2 and 3 come from the count before each add.
            For Each id In {"LN00001", "LN00002", "LN00001"}
                api.Rows("loan_emis").Add(New JObject From {{"id", (api.Rows("loan_emis").Count + 1).ToString()}, {"cid", "1"}, {"loan_id", id}, {"member_code", "M001"},
                    {"member_name", "Asha Rao"}, {"executive_code", "E001"}, {"emi", "1000"}, {"total_pid", "2000"}, {"date", "2026-01-05"}, {"time", "10:00:00"}})
            Next
            ' Save follows direct edits to the rows, as Seed, AddLoan and AddGroup also do.
            api.Host.Store.Save()
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = MyProject.Forms.LoanAccountLedger
                       f.Show()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 3)
                       ' The grid's "Total paid" column shows the rows' total_pid.
                       Assert.Equal("2000", f.DataGridView1.Rows(0).Cells("Total paid").Value)
                       f.loan_id.Text = "LN00002"
                       f.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 1)
                       Assert.Equal("LN00002", f.DataGridView1.Rows(0).Cells("Loan id").Value)
                       f.loan_id.Text = "LN09999"
                       f.Guna2Button1.PerformClick()
                       ' An unknown loan ID is expected to bring up "Error: OK".
                       Await Ui.Until(Function() Ui.LastMessage() = "Error: OK")
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' The numbers below are traced through the group entry form.
    ''' </summary>
    <Fact>
    Public Sub GroupLoanEntryComputesAndSaves()
        Using api As New Api()
            Seed(api)
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = MyProject.Forms.GroupLoanEntry
                       f.Show()
                       ' Only the Group type, Self Help, fills this combo.
                       Await Ui.Until(Function() f.loan_type.Items.Count = 1)
                       f.loan_type.SelectedIndex = 0
                       Await Ui.Until(Function() f.interest.Text = "14")
                       f.group_name.Text = "Weavers" : f.group_code.Text = "G1"
                       f.group_capacity.Text = "5"
                       f.amount.Text = "10000"
                       f.installment_type.SelectedItem = "Monthly"
                       f.loan_for.SelectedItem = "2Y"
                       ' 10000 at 14% is 1400, so the total is 11400. Over 24 months the group EMI
                       ' is 475. With capacity 5, each member pays 475 / 5 = 95 and owes 10000 / 5
                       ' = 2000.
                       Assert.Equal({"1400", "11400", "475", "95", "2000"}, {f.with_interest.Text, f.withAmount.Text, f.emi.Text, f.per_user_emi.Text, f.per_user_loan.Text})
                       f.Guna2Button2.PerformClick()
                       ' Waiting for exactly one box shows the save raised no other message.
                       Await Ui.Until(Function() Ui.Messages.Count = 1)
                       ' The first group loan is GL00001; the message repeats the group code typed
                       ' in.
                       Assert.Equal("Group loan saved. Loan ID: GL00001, group code: G1.", Ui.LastMessage())
                       Dim g = api.Rows("groups").Single()
                       Assert.Equal({"14", "1400", "475", "Pending"}, {g("interest"), g("loan_interest"), g("group_emi"), g("approval")}.Select(Function(v) v.ToString()))
                       ' Saving again with the same group code G1 must be refused.
                       f.Guna2Button2.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Group code G1 is already used.")
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' The seeded groups are G1 (GL00001) and G2 (GL00002), both Pending.
    ''' </summary>
    <Fact>
    Public Sub GroupLoanListApprovesRejectsDistributesDeletesAndPaysEmi()
        Using api As New Api()
            Seed(api)
            AddGroup(api, "G1", "Pending")
            AddGroup(api, "G2", "Pending")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = MyProject.Forms.GroupLoanList
                       f.Show()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2)
                       ' Row 1 is G2.
                       Ui.ClickCell(f.DataGridView1, 1)
                       f.reject_btn.PerformClick()
                       Await Ui.Until(Function() f.DataGridView1.Rows(1).Cells("Approval").Value.ToString() = "Reject")
                       ' The list reloads after the refusal; the delete waits for that reload.
                       Dim shown = f.DataGridView1.DataSource
                       ' The current DataSource is captured before this, so the wait below can see
                       ' the list being reloaded.
                       f.distBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Only an approved group loan can be distributed." AndAlso f.DataGridView1.DataSource IsNot shown)
                       ' A content click on the delete button column removes G2, leaving G1.
                       Ui.ClickCell(f.DataGridView1, 1, f.DataGridView1.Columns("DeleteButtonColumn").Index, content:=True)
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 1)
                       Ui.ClickCell(f.DataGridView1, 0)
                       f.approve_btn.PerformClick()
                       Await Ui.Until(Function() f.DataGridView1.Rows(0).Cells("Approval").Value.ToString() = "Approved")
                       f.distBTN.PerformClick()
                       ' Distribution needs approval, so G1 is approved first.
                       Await Ui.Until(Function() f.DataGridView1.Rows(0).Cells("Loan disbursement").Value.ToString() = "Distributed")

                       f.emiBTN.PerformClick()
                       Dim pay = MyProject.Forms.GroupLoanEMIPayment
                       Await Ui.Until(Function() pay.group_code.Text = "G1" AndAlso pay.bank_ac.Items.Count = 1)
                       ' AddGroup dates the group today, and one installment is expected due. The
                       ' default of 1 installment at the group EMI gives 475.
                       Assert.Equal({"1", "1", "475"}, {pay.due_installments.Text, pay.installments.Text, pay.totalPaybale.Text})
                       pay.renewBTN.PerformClick()
                       ' Paying the one due installment leaves 0 due.
                       Await Ui.Until(Function() pay.due_installments.Text = "0")
                       Assert.Equal("Group EMI payment saved: 1 installment(s), 475, for group G1.", Ui.LastMessage())
                       Assert.Equal("G1", api.Rows("group_emis").Single()("group_code").ToString())
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' AddGroup gives the first group the loan ID GL00001, capacity 2 and rate 14.
    ''' </summary>
    <Fact>
    Public Sub GroupLoanMemberAddLooksUpAddsAndDeletesMembers()
        Using api As New Api()
            Seed(api)
            AddGroup(api, "G1", "Approved")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim f = MyProject.Forms.GroupLoanMemberAdd
                       f.Show()
                       ' The field takes the loan ID as input; the lookup then overwrites it with
                       ' the group code G1.
                       f.group_code.Text = "GL00001"
                       Await f.GET_GROUP_LOAN_INFO_HTTP()
                       Assert.Equal({"G1", "Weavers", "2", "14"}, {f.group_code.Text, f.group_name.Text, f.group_capacity.Text, f.interest.Text})
                       Assert.Equal(0, Ui.Count(f.DataGridView1))
                       ' The same member is added twice: the first is accepted and the second
                       ' refused.
                       For Each code In {"M001", "M001"}
                           f.member_code.Text = code
                           Await f.GET_USER_INFO_WITH_M_CODE_HTTP()
                           Await f.GET_AGENT_INFO_HTTP()
                           Assert.Equal("Ravi Kumar", f.agent_name.Text)
                           Await f.AddMember()
                       Next
                       ' Matching the whole list shows that the lookups raised no boxes of their
                       ' own.
                       Assert.Equal({"Member M001 added to group G1.", "Member M001 is already in this group."}, Ui.Messages)
                       Assert.Equal("Asha Rao", f.DataGridView1.Rows(0).Cells("Name").Value)
                       Ui.ClickCell(f.DataGridView1, 0, f.DataGridView1.Columns("DeleteButtonColumn").Index, content:=True)
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 0)
                       Assert.Empty(api.Rows("group_members"))
                   End Function)
        End Using
    End Sub

    ''' <summary>
    ''' Only one loan is seeded, and it is rejected.
    ''' </summary>
    <Fact>
    Public Sub EmiScreensRefuseUnknownAndRejectedLoans()
        Using api As New Api()
            Seed(api)
            AddLoan(api, "LN00001", "M001", "Reject")
            Ui.Run(Async Function()
                       Await api.LoginAs("admin@valdezo.example", "admin123")
                       Dim list = MyProject.Forms.LoanApproval
                       list.Show()
                       ' A count of 0 also holds before loading, so the test first waits for a
                       ' DataSource. The rejected loan is then not listed.
                       Await Ui.Until(Function() list.DataGridView1.DataSource IsNot Nothing)
                       Assert.Equal(0, Ui.Count(list.DataGridView1))
                       Dim pay = MyProject.Forms.LoanEMiPayment
                       pay.Show()
                       ' Both a rejected loan and an unknown ID must give the same "No loan found!
                       ' " text, trailing space included.
                       For Each id In {"LN00001", "LN09999"}
                           pay.policy_id_search.Text = id
                           Await pay.GET_SINGLE_EMI_HTTP_BY_LOAN_ID()
                       Next
                       Dim group = MyProject.Forms.GroupLoanEMIPayment
                       group.Show()
                       group.policy_id_search.Text = "GL09999"
                       Await group.GET_SINGLE_EMI_HTTP_BY_LOAN_ID()
                       Assert.Equal({"No loan found! ", "No loan found! ", "No loan found! "}, Ui.Messages.Where(Function(m) m.StartsWith("No loan")))
                       ' After the failed lookups the loan ID field is left empty.
                       Assert.Equal("", pay.policy_id.Text)
                   End Function)
        End Using
    End Sub

    ' Members M001, M002 and the agent E001, a single and a group loan type, a bank account.
    Private Shared Sub Seed(api As Api)
        ' Each entry holds a member code, name, intro code and rank. M001 and M002 were introduced
        ' by E001, which is itself a member ranked Manager with no intro code.
        For Each m In {({"M001", "Asha Rao", "E001", ""}), ({"M002", "Imran Shaikh", "E001", ""}), ({"E001", "Ravi Kumar", "", "Manager"})}
            ' Taking the id from the row count numbers the members 1 to 3 in the order they are
            ' added.
            api.Rows("members").Add(New JObject From {{"id", (api.Rows("members").Count + 1).ToString()}, {"cid", "1"}, {"member_code", m(0)}, {"name", m(1)},
                {"gurdian", "Guardian"}, {"address", "Pune"}, {"mobile", "9000000011"}, {"phone", ""}, {"nominee_name", "Nominee"}, {"nominee_address", "Pune"},
                {"nominee_relation", "Son"}, {"nominee_id_proof", "PAN"}, {"nominee_id_proof_no", "P1"}, {"intro_code", m(2)}, {"rank", m(3)}, {"approval", "Approved"}, {"status", "Active"}})
        Next
        ' One type of each kind is seeded, so each entry form's type combo holds exactly one item.
        api.Rows("loan_types").Add(New JObject From {{"id", "1"}, {"cid", "1"}, {"title", "Personal"}, {"description", ""}, {"interest", "12"}, {"type", "Single"}})
        api.Rows("loan_types").Add(New JObject From {{"id", "2"}, {"cid", "1"}, {"title", "Self Help"}, {"description", ""}, {"interest", "14"}, {"type", "Group"}})
        ' Its ac_no, SB-001, is what EMI payments record as "received".
        api.Rows("banks").Add(New JObject From {{"id", "1"}, {"cid", "1"}, {"ac_no", "SB-001"}, {"bank_name", "State Bank"}})
        api.Host.Store.Save()
    End Sub

    ' A monthly loan of 10000 at 12% for 1 year starting today, one installment paid, EMI 1000 (in round figures).
    Private Shared Sub AddLoan(api As Api, loanId As String, member As String, approval As String)
        ' The id comes from the number of loans already present, so loans are numbered from 1 in
        ' the order added.
        Dim n = api.Rows("loans").Count + 1
        ' 10000 at 12% is 1200 interest, for a total of 11200 over 12 monthly installments. The
        ' end date and disbursement start empty, and distribution later sets disbursement to
        ' "Distributed".
        api.Rows("loans").Add(New JObject From {{"id", n.ToString()}, {"cid", "1"}, {"loan_id", loanId}, {"title", "Personal"}, {"loan_type", "Personal"},
            {"member_code", member}, {"member_name", If(member = "M001", "Asha Rao", "Imran Shaikh")}, {"executive_code", "E001"}, {"amount", "10000"},
            {"interest", "12"}, {"total_collection", "11200"}, {"emi", "1000"}, {"installment_amount", "1000"}, {"installment_type", "Monthly"},
            {"installment_total", "12"}, {"installment_paid", "1"}, {"installment_rest", "11"}, {"installment_due", "0"}, {"duration", "1Y"},
            {"start_date", Today}, {"end_date", ""}, {"disbursement", ""}, {"approval", approval}, {"status", "Active"}, {"date", "2026-01-05"}, {"time", "10:00:00"}})
        api.Host.Store.Save()
    End Sub

    ' A group of capacity 2 saved today: 10000 at 14% over 2 years monthly, EMI 475.
    Private Shared Sub AddGroup(api As Api, code As String, approval As String)
        ' Group ids also follow the row count, giving loan IDs GL00001 and GL00002 for the first
        ' two groups.
        Dim n = api.Rows("groups").Count + 1
        ' 10000 at 14% gives 1400 and a total of 11400. 11400 / 24 months = 475, and with capacity
        ' 2 each member pays 237.5 and owes 5000. The date is today, from which one installment is
        ' expected due.
        api.Rows("groups").Add(New JObject From {{"id", n.ToString()}, {"cid", "1"}, {"loan_id", "GL0000" & n}, {"branch", "Head Office"}, {"group_name", "Weavers"},
            {"group_code", code}, {"group_capacity", "2"}, {"loan_type", "Self Help"}, {"interest", "14"}, {"installment_type", "Monthly"}, {"loan_amount", "10000"},
            {"loan_for", "2Y"}, {"loan_interest", "1400"}, {"total_discloser", "11400"}, {"group_emi", "475"}, {"per_user_emi", "237.5"}, {"per_user_loan", "5000"},
            {"disbursement", ""}, {"approval", approval}, {"status", "Active"}, {"date", DateTime.Today.ToString("yyyy-MM-dd")}, {"time", "10:00:00"}})
        api.Host.Store.Save()
    End Sub

End Class
