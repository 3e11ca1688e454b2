Imports ValdeZo

Public Class MembersTests
    Private Shared ReadOnly Property Forms As ValdeZo.My.MyProject.MyForms
        Get
            Return ValdeZo.My.MyProject.Forms
        End Get
    End Property

    ' Logs in through Login, presses Dashboard's ENTER and returns MainDashboard.
    Private Shared Async Function StartMain(api As Api) As Task(Of MainDashboard)
        Dim login As New Login()
        login.Show()
        Assert.True(Await login.LoginAsync(GLobalData.APP_API, "admin@valdezo.example", "admin123"))
        Dim dash = Application.OpenForms.OfType(Of Dashboard)().Single()
        dash.gunaBTN2.PerformClick()
        Return Forms.MainDashboard
    End Function

    ' Raises a grid's CellClick (or CellContentClick) the way a mouse click does.
    Private Shared Sub ClickCell(grid As DataGridView, column As String, row As Integer, Optional content As Boolean = False)
        Dim m = GetType(DataGridView).GetMethod(If(content, "OnCellContentClick", "OnCellClick"), Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        m.Invoke(grid, New Object() {New DataGridViewCellEventArgs(grid.Columns(column).Index, row)})
    End Sub

    Private Shared Function Cells(grid As DataGridView, column As String) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(column).Value)).ToList()
    End Function

    Private Shared Function Member(id As String, code As String, name As String, Optional intro As String = "", Optional rank As String = "",
                                   Optional approval As String = "Approved", Optional status As String = "Active") As JObject
        Return New JObject From {{"id", id}, {"cid", "1"}, {"member_code", code}, {"name", name}, {"intro_code", intro}, {"rank", rank},
                                 {"approval", approval}, {"status", status}, {"office_name", "Head Office"}, {"photo", ""}, {"signature", ""}, {"doc1", ""}, {"doc2", ""}}
    End Function

    Private Shared Sub Seed(api As Api, table As String, ParamArray rows As JObject())
        api.Rows(table).AddRange(rows)
        api.Host.Store.Save()
    End Sub

    <Fact>
    Public Sub MemberEntrySavesANewPendingMember()
        Using api As New Api()
            Seed(api, "states", New JObject From {{"id", "1"}, {"cid", "1"}, {"title", "Goa"}, {"status", "Active"}})
            Seed(api, "banks", New JObject From {{"id", "1"}, {"cid", "1"}, {"ac_no", "111"}, {"bank_name", "SBI"}})
            Seed(api, "members", New JObject From {{"id", "1"}, {"cid", "1"}, {"member_code", "M0001"}, {"name", "Mr. Intro"}, {"rank", "Agent"}})
            Ui.Run(Async Function()
                       Dim main = Await StartMain(api)
                       main.MemberEntryToolStripMenuItem.PerformClick()
                       Dim f = Forms.MemberEntry
                       Await Ui.Until(Function() f.office_name.Items.Count = 1 AndAlso f.mstate.Items.Count = 1 AndAlso f.diposit_ac.Items.Count = 1)
                       f.office_name.SelectedIndex = 0
                       f.mname.Text = "Asha"
                       f.intro_code.Text = "M0001"
                       Await f.GET_INTRO_NAME_HTTP()
                       Assert.Equal("Mr. Intro", f.intro_name.Text)
                       f.gst.Checked = True
                       f.reg_amount.Text = "1000"
                       Assert.Equal("1180", f.gst_amount.Text)
                       Assert.Equal("1000", f.share_amount.Text)
                       Assert.Equal("100", f.share_no.Text)
                       f.dob.Value = Date.Today.AddYears(-30)
                       Assert.Equal("30Y", f.age.Text)
                       f.p_address.Text = "1 Road"
                       f.same_address.Checked = True
                       Assert.Equal("1 Road", f.paddress.Text)
                       f.saveBTN.PerformClick()
                       Await Ui.Until(Function() Ui.Messages.Count = 1)
                       Dim m = api.Rows("members")(1)
                       Assert.Equal("M0002", m("member_code").ToString())
                       Assert.Equal("Pending", m("approval").ToString())
                       Assert.NotEqual("", m("photo").ToString())
                       Assert.Contains("M0002", Ui.LastMessage())
                       f.newBTN.PerformClick()
                       Assert.Equal("", f.mname.Text)
                       f.intro_code.Text = "M0404"
                       Await f.GET_INTRO_NAME_HTTP()
                       Assert.Equal("Error: OK", Ui.LastMessage())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub MemberSearchListsSearchesAndOpensEdit()
        Using api As New Api()
            Seed(api, "members", Member("1", "M0001", "Mr. Exec", rank:="Agent"), Member("2", "M0002", "Ms. Down", "M0001"), Member("3", "M0003", "Mr. Other"))
            Ui.Run(Async Function()
                       Dim main = Await StartMain(api)
                       main.MemberSearchToolStripMenuItem.PerformClick()
                       Dim s = Forms.MemberSearch
                       Await Ui.Until(Function() s.DataGridView1.Rows.Count = 3)
                       s.search_value.Text = "M0003"
                       Await s.searchmembers()
                       Assert.Equal({"Mr. Other"}, Cells(s.DataGridView1, "Name"))
                       s.search_by.SelectedIndex = 1
                       s.search_value.Text = "M0001"
                       Await s.searchmembers()
                       Assert.Equal({"Ms. Down"}, Cells(s.DataGridView1, "Name"))
                       s.search_value.Text = "M0404"
                       Await s.searchmembers()
                       Assert.Equal("Member not found!", Ui.LastMessage())
                       ClickCell(s.DataGridView1, "Name", 0)
                       s.receiptBTN.PerformClick()
                       Assert.Equal("JOINING_RECEIPT", Forms.PrintForm.print)
                       Assert.Equal("2", Forms.PrintForm.value)
                       Forms.PrintForm.Dispose()
                       s.idCardBTN.PerformClick()
                       Assert.Equal("IDCARD", Forms.PrintForm.print)
                       s.editBTN.PerformClick()
                       Dim ed = Forms.MemberEdit
                       Await Ui.Until(Function() ed.mname.Text = "Ms. Down")
                       Assert.Equal("M0002", ed.member_code.Text)
                       ed.mname.Text = "Ms. Down Renamed"
                       ed.saveBTN.PerformClick()
                       Await Ui.Until(Function() Ui.LastMessage() = "Member updated")
                       Assert.Equal("Ms. Down Renamed", api.Rows("members")(1)("name").ToString())
                       ed.searchMemberText.Text = "M0003"
                       Await ed.GET_MEMBER_BY_MEMBER_CODE_HTTP()
                       Assert.Equal("Mr. Other", ed.mname.Text)
                       ed.searchMemberText.Text = "M0404"
                       Await ed.GET_MEMBER_BY_MEMBER_CODE_HTTP()
                       Assert.Equal("Error: OK", Ui.LastMessage())
                   End Function)
        End Using
    End Sub
End Class
