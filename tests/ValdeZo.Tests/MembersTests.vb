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
End Class
