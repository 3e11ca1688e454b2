Imports ValdeZo

''' <summary>
''' Each test seeds tables on a fresh Api, logs in with Ui.EnterMain, opens one screen from the main
''' menu and then polls with Ui.Until, because the forms fill their grids and combos asynchronously
''' after the click returns.
''' </summary>
Public Class MembersTests
    ''' <summary>
    ''' Reaches the application's default form instances through its own My namespace; a default
    ''' instance is created on first access, and the tests rely on the menu click having shown that
    ''' same instance.
    ''' </summary>
    Private Shared ReadOnly Property Forms As ValdeZo.My.MyProject.MyForms
        Get
            Return ValdeZo.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Reads one column, by header text, from every data row and skips the grid's blank new-row
    ''' placeholder, so counts and sequence comparisons see only loaded records.
    ''' </summary>
    Private Shared Function Cells(grid As DataGridView, column As String) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(column).Value)).ToList()
    End Function

    ''' <summary>
    ''' Builds a members row for company "1" with every field the member screens read; approval and
    ''' status default to Approved and Active, the office to Head Office, and the photo, signature
    ''' and document fields stay empty.
    ''' </summary>
    Private Shared Function Member(id As String, code As String, name As String, Optional intro As String = "", Optional rank As String = "",
                                   Optional approval As String = "Approved", Optional status As String = "Active") As JObject
        Return New JObject From {{"id", id}, {"cid", "1"}, {"member_code", code}, {"name", name}, {"intro_code", intro}, {"rank", rank},
                                 {"approval", approval}, {"status", status}, {"office_name", "Head Office"}, {"photo", ""}, {"signature", ""}, {"doc1", ""}, {"doc2", ""}}
    End Function

    ''' <summary>
    ''' Appends the rows to the named table and saves the store, so data seeded before Ui.Run is in
    ''' place before any form sends its first request.
    ''' </summary>
    Private Shared Sub Seed(api As Api, table As String, ParamArray rows As JObject())
        api.Rows(table).AddRange(rows)
        api.Host.Store.Save()
    End Sub

    <Fact>
    Public Sub MemberEntrySavesANewPendingMember()
        Using api As New Api()
            ' One state and one bank row; the wait below expects exactly one item in both the
            ' state combo and the deposit-account combo.
            Seed(api, "states", New JObject From {{"id", "1"}, {"cid", "1"}, {"title", "Goa"}, {"status", "Active"}})
            Seed(api, "banks", New JObject From {{"id", "1"}, {"cid", "1"}, {"ac_no", "111"}, {"bank_name", "SBI"}})
            ' Seeded as M0001, so the next member saved is expected to get code M0002 and to sit
            ' at index 1 of the members table.
            Seed(api, "members", New JObject From {{"id", "1"}, {"cid", "1"}, {"member_code", "M0001"}, {"name", "Mr. Intro"}, {"rank", "Agent"}})
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.MemberEntryToolStripMenuItem.PerformClick()
                       Dim f = Forms.MemberEntry
                       ' The combos fill after the form has loaded, so the office is selected only
                       ' once all three hold their single entry.
                       Await Ui.Until(Function() f.office_name.Items.Count = 1 AndAlso f.mstate.Items.Count = 1 AndAlso f.diposit_ac.Items.Count = 1)
                       f.office_name.SelectedIndex = 0
                       f.mname.Text = "Asha"
                       f.intro_code.Text = "M0001"
                       ' The introducer lookup is awaited directly, so intro_name is already
                       ' filled when the assertion runs.
                       Await f.GET_INTRO_NAME_HTTP()
                       Assert.Equal("Mr. Intro", f.intro_name.Text)
                       f.gst.Checked = True
                       ' With GST ticked, a registration amount of 1000 gives a GST amount of 1180
                       ' (1000 plus 18 percent), a share amount of 1000 and 100 shares, which
                       ' works out to 10 per share.
                       f.reg_amount.Text = "1000"
                       Assert.Equal("1180", f.gst_amount.Text)
                       Assert.Equal("1000", f.share_amount.Text)
                       Assert.Equal("100", f.share_no.Text)
                       ' A birth date exactly 30 years before today is shown as "30Y".
                       f.dob.Value = Date.Today.AddYears(-30)
                       Assert.Equal("30Y", f.age.Text)
                       f.p_address.Text = "1 Road"
                       ' Ticking the same-address box copies the permanent address into paddress.
                       f.same_address.Checked = True
                       Assert.Equal("1 Road", f.paddress.Text)
                       f.saveBTN.PerformClick()
                       ' Waiting for the single message box makes sure the save request has
                       ' finished before the stored row is read.
                       Await Ui.Until(Function() Ui.Messages.Count = 1)
                       Dim m = api.Rows("members")(1)
                       Assert.Equal("M0002", m("member_code").ToString())
                       Assert.Equal("Pending", m("approval").ToString())
                       Assert.NotEqual("", m("photo").ToString())
                       Assert.Contains("M0002", Ui.LastMessage())
                       ' New clears the entry fields, so the next lookup starts from an empty
                       ' form.
                       f.newBTN.PerformClick()
                       Assert.Equal("", f.mname.Text)
                       ' An introducer code that no member has ends in the "Error: OK" message
                       ' instead of a not-found text.
                       f.intro_code.Text = "M0404"
                       Await f.GET_INTRO_NAME_HTTP()
                       Assert.Equal("Error: OK", Ui.LastMessage())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub MemberSearchListsSearchesAndOpensEdit()
        Using api As New Api()
            ' Ms. Down is introduced by M0001, which the introducer search below matches; only Mr.
            ' Exec carries a rank.
            Seed(api, "members", Member("1", "M0001", "Mr. Exec", rank:="Agent"), Member("2", "M0002", "Ms. Down", "M0001"), Member("3", "M0003", "Mr. Other"))
            ' Row index 1 is M0002; the edit form further down is expected to show this nominee
            ' phone for Ms. Down.
            api.Rows("members")(1)("nominee_phone") = "98450"
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.MemberSearchToolStripMenuItem.PerformClick()
                       Dim s = Forms.MemberSearch
                       ' All three seeded members are listed before any search.
                       Await Ui.Until(Function() Ui.Count(s.DataGridView1) = 3)
                       ' With search_by left at index 0 the value is matched against member codes,
                       ' so only Mr. Other remains.
                       s.search_value.Text = "M0003"
                       Await s.searchmembers()
                       Assert.Equal({"Mr. Other"}, Cells(s.DataGridView1, "Name"))
                       ' Index 1 matches introducer codes: M0001 introduced only Ms. Down.
                       s.search_by.SelectedIndex = 1
                       s.search_value.Text = "M0001"
                       Await s.searchmembers()
                       Assert.Equal({"Ms. Down"}, Cells(s.DataGridView1, "Name"))
                       ' After the not-found message the grid still shows Ms. Down, which is why
                       ' clicking row 0 below leads to member id "2".
                       s.search_value.Text = "M0404"
                       Await s.searchmembers()
                       Assert.Equal("Member not found!", Ui.LastMessage())
                       ' Clicking a row picks that member; the receipt button then hands its id to
                       ' PrintForm along with the receipt kind.
                       Ui.ClickCell(s.DataGridView1, 0, s.DataGridView1.Columns("Name").Index)
                       s.receiptBTN.PerformClick()
                       Assert.Equal("JOINING_RECEIPT", Forms.PrintForm.print)
                       Assert.Equal("2", Forms.PrintForm.value)
                       ' Disposing PrintForm makes the next Forms.PrintForm access create a fresh
                       ' default instance, so the ID-card check does not read the receipt's
                       ' values.
                       Forms.PrintForm.Dispose()
                       s.idCardBTN.PerformClick()
                       Assert.Equal("IDCARD", Forms.PrintForm.print)
                       ' Edit opens MemberEdit on the picked member; the wait covers its
                       ' asynchronous load.
                       s.editBTN.PerformClick()
                       Dim ed = Forms.MemberEdit
                       Await Ui.Until(Function() ed.mname.Text = "Ms. Down")
                       Assert.Equal("M0002|98450", ed.member_code.Text & "|" & ed.nominee_phone.Text)
                       ed.mname.Text = "Ms. Down Renamed"
                       ' Saving writes the new name back to the same stored row, index 1.
                       ed.saveBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Member updated")
                       Assert.Equal("Ms. Down Renamed", api.Rows("members")(1)("name").ToString())
                       ' A lookup from inside the edit form replaces the loaded member; Mr. Other
                       ' was seeded without a nominee phone, so that box ends empty.
                       ed.searchMemberText.Text = "M0003"
                       Await ed.GET_MEMBER_BY_MEMBER_CODE_HTTP()
                       Assert.Equal("Mr. Other|", ed.mname.Text & "|" & ed.nominee_phone.Text)
                       ' An unknown code in the edit lookup also gives "Error: OK".
                       ed.searchMemberText.Text = "M0404"
                       Await ed.GET_MEMBER_BY_MEMBER_CODE_HTTP()
                       Assert.Equal("Error: OK", Ui.LastMessage())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub JoiningApprovalApprovesAndRejectsPendingMembers()
        Using api As New Api()
            ' Both members start Pending, so both appear on the joining-approval screen.
            Seed(api, "members", Member("1", "M0001", "Mr. One", approval:="Pending"), Member("2", "M0002", "Mr. Two", approval:="Pending"))
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.EmployeeToolStripMenuItem.PerformClick()
                       Dim f = Forms.MemberJoiningReport
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2)
                       ' Row 0 is Mr. One; approving reloads the grid with only the remaining
                       ' pending member.
                       Ui.ClickCell(f.DataGridView1, 0, f.DataGridView1.Columns("Name").Index)
                       Await f.UPDATE_USER_APPROVAL()
                       Assert.Equal({"Mr. Two"}, Cells(f.DataGridView1, "Name"))
                       ' Row 0 is now Mr. Two; rejecting leaves no pending rows.
                       Ui.ClickCell(f.DataGridView1, 0, f.DataGridView1.Columns("Name").Index)
                       Await f.UPDATE_USER_APPROVAL_REJECT()
                       Assert.Equal(0, Ui.Count(f.DataGridView1))
                       ' The decisions are stored per row: Approved for the first member, Rejected
                       ' for the second.
                       Assert.Equal("Approved", api.Rows("members")(0)("approval").ToString())
                       Assert.Equal("Rejected", api.Rows("members")(1)("approval").ToString())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub MemberTransferMovesBranchAndIntroducer()
        Using api As New Api()
            ' With the seeded North branch the office combo is expected to reach two entries once
            ' loaded.
            Seed(api, "branches", New JObject From {{"id", "2"}, {"cid", "1"}, {"name", "North"}})
            Seed(api, "members", Member("1", "M0001", "Mr. Exec", rank:="Agent"), Member("2", "M0002", "Ms. Moved"))
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.MemberAssociateTransferToolStripMenuItem.PerformClick()
                       Dim f = Forms.MemberTransfer
                       Await Ui.Until(Function() f.office_name.Items.Count = 2)
                       f.member_code.Text = "M0002"
                       ' Fetching M0002 fills its name and shows its current branch from the
                       ' stored office_name, Head Office by the Member default.
                       Await f.GET_SINGLE_MEMBER_WITH_CODEHttp()
                       Assert.Equal("Ms. Moved", f.mname.Text)
                       Assert.Equal("Head Office", f.current_branch.Text)
                       ' The transfer sends both the chosen branch and the looked-up introducer;
                       ' afterwards M0002's stored office_name and intro_code both change.
                       f.office_name.SelectedItem = "North"
                       f.intro_code.Text = "M0001"
                       Await f.GET_INTRO_NAME_HTTP()
                       Assert.Equal("Mr. Exec", f.intro_name.Text)
                       Await f.TRANSFER_MEMBERHttp()
                       Dim m = api.Rows("members")(1)
                       Assert.Equal("North", m("office_name").ToString())
                       Assert.Equal("M0001", m("intro_code").ToString())
                       ' An unknown member code shows "Member not found!".
                       f.member_code.Text = "M0404"
                       Await f.GET_SINGLE_MEMBER_WITH_CODEHttp()
                       Assert.Equal("Member not found!", Ui.LastMessage())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub ManageUsersListsMembers()
        Using api As New Api()
            Seed(api, "members", Member("1", "M0001", "Mr. One"), Member("2", "M0002", "Mr. Two"))
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.ManageUsersToolStripMenuItem.PerformClick()
                       Dim f = Forms.ManageUsers
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2)
                       ' Members appear in seeded order under the "Member code" column.
                       Assert.Equal({"M0001", "M0002"}, Cells(f.DataGridView1, "Member code"))
                       ' This button only reports "Under maintenance".
                       f.Guna2Button1.PerformClick()
                       Assert.Equal("Under maintenance", Ui.LastMessage())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub ExecutiveAddAndListPromoteSearchAndDelete()
        Using api As New Api()
            ' The rank combo is expected to list the ranks in seeded order: index 0 is Agent,
            ' index 1 is Manager.
            Seed(api, "ranks", New JObject From {{"id", "1"}, {"cid", "1"}, {"title", "Agent"}, {"incentive", "2"}},
                 New JObject From {{"id", "2"}, {"cid", "1"}, {"title", "Manager"}, {"incentive", "3"}})
            Seed(api, "members", Member("1", "M0001", "Mr. One"), Member("2", "M0002", "Mr. Two"))
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.AddExecutiveToolStripMenuItem.PerformClick()
                       Dim a = Forms.ExecutiveAdd
                       Await Ui.Until(Function() a.ranks.Items.Count = 2)
                       a.memberid.Text = "M0002"
                       ' Searching M0002 shows its single row and picks it for the rank update.
                       a.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.Count(a.DataGridView1) = 1)
                       a.ranks.SelectedIndex = 0
                       ' Index 0 writes Agent into M0002's stored rank.
                       Await a.UPDATE_USER_RANKHttp()
                       Assert.Equal("Agent", api.Rows("members")(1)("rank").ToString())
                       ' The test expects that after a not-found search, choosing Manager and
                       ' updating leaves M0002 at Agent.
                       a.memberid.Text = "M0404"
                       a.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Member not found!")
                       a.ranks.SelectedIndex = 1
                       Await a.UPDATE_USER_RANKHttp()
                       Assert.Equal("Agent", api.Rows("members")(1)("rank").ToString())
                       main.ActiveExecutivesToolStripMenuItem.PerformClick()
                       Dim l = Forms.ExecutiveList
                       ' The executive list shows ranked and unranked members alike, M0001 with an
                       ' empty rank and M0002 as Agent, and starts with no member picked.
                       Await Ui.Until(Function() Ui.Count(l.DataGridView1) = 2 AndAlso l.ranks.Items.Count = 2)
                       Assert.Equal({"", "Agent"}, Cells(l.DataGridView1, "Rank"))
                       Assert.Equal("", l.uuid.Text)
                       ' Picking row 0 (M0001) and choosing Agent leaves both rows as Agent after
                       ' the reload.
                       Ui.ClickCell(l.DataGridView1, 0, l.DataGridView1.Columns("Name").Index)
                       l.ranks.SelectedIndex = 0
                       Await l.UPDATE_USER_RANKHttp()
                       Assert.Equal({"Agent", "Agent"}, Cells(l.DataGridView1, "Rank"))
                       ' A search by code narrows the grid to the one matching member.
                       l.memberid.Text = "M0001"
                       l.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.Count(l.DataGridView1) = 1)
                       l.memberid.Text = "M0404"
                       l.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Member not found!")
                       ' As on the add screen, after the not-found search a Manager update leaves
                       ' M0001 at Agent.
                       l.ranks.SelectedIndex = 1
                       Await l.UPDATE_USER_RANKHttp()
                       Assert.Equal("Agent", api.Rows("members")(0)("rank").ToString())
                       ' On this list the delete button removes M0001's record from the members
                       ' table entirely, leaving only M0002; every delete-button click here passes
                       ' True to ClickCell.
                       Ui.ClickCell(l.DataGridView1, 0, l.DataGridView1.Columns("DeleteButtonColumn").Index, True)
                       Await Ui.Until(Function() Ui.Count(l.DataGridView1) = 1 AndAlso api.Rows("members").Count = 1)
                       Assert.Equal("M0002", api.Rows("members")(0)("member_code").ToString())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub ExecutiveActiveListPromotesDemotesAndPrintsIdCard()
        Using api As New Api()
            Seed(api, "ranks", New JObject From {{"id", "1"}, {"cid", "1"}, {"title", "Agent"}}, New JObject From {{"id", "2"}, {"cid", "1"}, {"title", "Manager"}})
            ' Only M0001 and M0003 carry a rank, and the active list is expected to show just
            ' those two.
            Seed(api, "members", Member("1", "M0001", "Mr. One", rank:="Agent"), Member("2", "M0002", "Mr. Two"), Member("3", "M0003", "Mr. Three", rank:="Agent"))
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.ActiveExecutiveListToolStripMenuItem.PerformClick()
                       Dim f = Forms.ExecutiveActiveList
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2 AndAlso f.ranks.Items.Count = 2)
                       Assert.Equal({"M0001", "M0003"}, Cells(f.DataGridView1, "Executive code"))
                       ' A freshly loaded list has no member picked.
                       Assert.Equal("", f.uuid.Text)
                       Ui.ClickCell(f.DataGridView1, 0, f.DataGridView1.Columns("Name").Index)
                       ' Choosing by item text picks Manager for M0001 in row 0; the reloaded grid
                       ' then reads Manager, Agent.
                       f.ranks.SelectedItem = "Manager"
                       Await f.UPDATE_USER_RANKHttp()
                       Assert.Equal({"Manager", "Agent"}, Cells(f.DataGridView1, "Rank"))
                       ' Row 1 is M0003, so the ID card is printed for id "3".
                       Ui.ClickCell(f.DataGridView1, 1, f.DataGridView1.Columns("Name").Index)
                       f.idCardPrint.PerformClick()
                       Assert.Equal("3", Forms.PrintForm.value)
                       ' Deleting here clears M0003's stored rank to empty instead of removing the
                       ' member, and drops it from the grid.
                       Ui.ClickCell(f.DataGridView1, 1, f.DataGridView1.Columns("DeleteButtonColumn").Index, True)
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 1)
                       Assert.Equal("", api.Rows("members")(2)("rank").ToString())
                       f.memberid.Text = "M0001"
                       f.Guna2Button1.PerformClick()
                       ' A search for M0001 shows its designation and, unlike a reload, fills uuid
                       ' with its id "1".
                       Await Ui.Until(Function() Cells(f.DataGridView1, "Designation").SequenceEqual({"Manager"}) AndAlso f.uuid.Text = "1")
                       f.memberid.Text = "M0404"
                       f.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Member not found!")
                       ' After the not-found search, choosing Agent and updating leaves M0001 at
                       ' Manager.
                       f.ranks.SelectedItem = "Agent"
                       Await f.UPDATE_USER_RANKHttp()
                       Assert.Equal("Manager", api.Rows("members")(0)("rank").ToString())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub ExecutiveTransactionsShowBusinessAndEarnings()
        Using api As New Api()
            ' Agent carries an incentive of 5 percent.
            Seed(api, "ranks", New JObject From {{"id", "1"}, {"cid", "1"}, {"title", "Agent"}, {"incentive", "5"}})
            Seed(api, "members", Member("1", "M0001", "Mr. Exec", rank:="Agent"), Member("2", "M0002", "Mr. Other"))
            ' One policy transaction for M0001 and one loan EMI for M0002; the unfiltered list
            ' shows both, with earnings 50 (5 percent of 1000) and 0.
            Seed(api, "policy_txns", New JObject From {{"id", "1"}, {"cid", "1"}, {"executive_code", "M0001"}, {"collection_amt", "1000"}, {"policy_id", "P1"}})
            Seed(api, "loan_emis", New JObject From {{"id", "1"}, {"cid", "1"}, {"executive_code", "M0002"}, {"amount", "400"}, {"loan_id", "L1"}})
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.EmployeeTransactionsToolStripMenuItem.PerformClick()
                       Dim f = Forms.ExecutiveTransactions
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 2)
                       Assert.Equal({"50", "0"}, Cells(f.DataGridView1, "Earning"))
                       ' Filtering by M0002 leaves its single EMI row, amount 400.
                       f.executive_code.Text = "M0002"
                       f.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 1)
                       Assert.Equal({"400"}, Cells(f.DataGridView1, "Amount"))
                       ' An unknown executive code on this screen gives "Error: OK" rather than a
                       ' not-found text.
                       f.executive_code.Text = "M0404"
                       f.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Error: OK")
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub RankMasterAndIncentiveChartFeedPromoteCombosAndEarnings()
        Using api As New Api()
            ' No ranks are seeded; the rank master adds Agent and then Temp.
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.ToolStripMenuItem4.PerformClick()
                       Dim r = Forms.RankMaster
                       r.rtitle.Text = "Agent"
                       Await r.ADD_RANKHttp()
                       r.rtitle.Text = "Temp"
                       Await r.ADD_RANKHttp()
                       Await Ui.Until(Function() Ui.Count(r.DataGridView1) = 2)
                       ' Row 1 is Temp; deleting it leaves only Agent.
                       Ui.ClickCell(r.DataGridView1, 1, r.DataGridView1.Columns("DeleteButtonColumn").Index, True)
                       Await Ui.Until(Function() Ui.Count(r.DataGridView1) = 1)
                       ' An empty title is refused with a prompt.
                       r.rtitle.Text = ""
                       Await r.ADD_RANKHttp()
                       Assert.Equal("Please enter a rank title", Ui.LastMessage())
                       main.IncentiveChartToolStripMenuItem.PerformClick()
                       Dim c = Forms.IncentiveChart
                       ' The incentive chart lists the one remaining rank; clicking it fills
                       ' rank_title.
                       Await Ui.Until(Function() Ui.Count(c.DataGridView1) = 1)
                       Ui.ClickCell(c.DataGridView1, 0, c.DataGridView1.Columns("Rank").Index)
                       Assert.Equal("Agent", c.rank_title.Text)
                       ' 7.5 is accepted and shown under "Incentive %".
                       c.incentive.Text = "7.5"
                       Await c.UPDATE_RANK_INCENTIVEHttp()
                       Assert.Equal({"7.5"}, Cells(c.DataGridView1, "Incentive %"))
                       ' A non-numeric incentive is refused with a prompt.
                       c.incentive.Text = "abc"
                       Await c.UPDATE_RANK_INCENTIVEHttp()
                       Assert.Equal("Please enter the incentive as a number", Ui.LastMessage())
                       ' The add-executive rank combo is expected to hold only the one remaining
                       ' rank, so Temp's deletion shows on other screens too.
                       main.AddExecutiveToolStripMenuItem.PerformClick()
                       Await Ui.Until(Function() Forms.ExecutiveAdd.ranks.Items.Count = 1)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub DeactivatedMemberLeavesActiveListAndCanBeActivated()
        Using api As New Api()
            Seed(api, "members", Member("1", "M0001", "Mr. One"), Member("2", "M0002", "Mr. Two"))
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.ActiveEmployeeAppToolStripMenuItem.PerformClick()
                       Dim a = Forms.ApplicationActiveUsers
                       Await Ui.Until(Function() Ui.Count(a.DataGridView1) = 2)
                       ' Row 0 is Mr. One; deactivating removes him from the active list.
                       Ui.ClickCell(a.DataGridView1, 0, a.DataGridView1.Columns("Name").Index)
                       Await a.UPDATE_USER_RANKHttp("Deactivate")
                       Assert.Equal({"Mr. Two"}, Cells(a.DataGridView1, "Name"))
                       ' A reload leaves no member picked: the next status change needs a row click.
                       Assert.Equal("", a.uuid.Text)
                       main.DeactivatedEmployeeListToolStripMenuItem.PerformClick()
                       Dim d = Forms.ApplicationDeactiveUsers
                       ' The deactivated list holds Mr. One alone.
                       Await Ui.Until(Function() Ui.Count(d.DataGridView1) = 1)
                       Assert.Equal("", d.uuid.Text)
                       ' An unknown code shows "Member not found!".
                       d.executive_code.Text = "M0404"
                       d.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Member not found!")
                       ' Searching M0001 shows its status as Deactivate.
                       d.executive_code.Text = "M0001"
                       d.Guna2Button1.PerformClick()
                       Await Ui.Until(Function() Cells(d.DataGridView1, "Status").SequenceEqual({"Deactivate"}))
                       ' Picking the row and setting Active empties this list and stores Active on
                       ' the member.
                       Ui.ClickCell(d.DataGridView1, 0, d.DataGridView1.Columns("Name").Index)
                       Await d.UPDATE_USER_RANKHttp("Active")
                       Assert.Equal(0, Ui.Count(d.DataGridView1))
                       Assert.Equal("Active", api.Rows("members")(0)("status").ToString())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub InternalMessagesSendListAndDelete()
        Using api As New Api()
            Seed(api, "members", Member("1", "M0001", "Mr. One"))
            Ui.Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.InternalMessagesToolStripMenuItem.PerformClick()
                       Dim f = Forms.InternalMessages
                       ' The single member fills the recipient combo as "code - name".
                       Await Ui.Until(Function() f.send_to.Items.Count = 1)
                       Assert.Equal("M0001 - Mr. One", f.send_to.Items(0))
                       f.send_to.SelectedIndex = 0
                       f.mtitle.Text = "Meeting"
                       f.mdescription.Text = "At ten"
                       ' The button named close sends the message; the list gains one row and
                       ' "Message sent" is shown.
                       f.close.PerformClick()
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 1)
                       Assert.Equal("Message sent", Ui.LastMessage())
                       ' Deleting the row empties both the grid and the stored messages table.
                       Ui.ClickCell(f.DataGridView1, 0, f.DataGridView1.Columns("DeleteButtonColumn").Index, True)
                       Await Ui.Until(Function() Ui.Count(f.DataGridView1) = 0)
                       Assert.Empty(api.Rows("messages"))
                   End Function)
        End Using
    End Sub
End Class
