Imports System.IO
Imports System.Reflection
Imports System.Threading


Public Class AdminTests
    ' Logs in through Login's own button and presses Dashboard's ENTER; returns MainDashboard.
    Private Shared Async Function Enter(email As String, password As String) As Task(Of ValdeZo.MainDashboard)
        Dim login = ValdeZo.My.MyProject.Forms.Login
        login.Show()
        login.usernameLogin.Text = email
        login.passwordLogin.Text = password
        login.loginBTN.PerformClick()
        Await Ui.Until(Function() Application.OpenForms.OfType(Of ValdeZo.Dashboard)().Any())
        Dim dash = Application.OpenForms.OfType(Of ValdeZo.Dashboard)().Single()
        Await Ui.Until(Function() dash.useridLBL.Text <> "" AndAlso dash.useridLBL.Text <> "Guna2HtmlLabel1")
        dash.gunaBTN2.PerformClick()
        Dim main = ValdeZo.My.MyProject.Forms.MainDashboard
        Await Ui.Until(Function() main.Visible)
        Return main
    End Function

    ' The leaf items of a menu, depth first.
    Private Shared Iterator Function Leaves(items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        For Each item In items.OfType(Of ToolStripMenuItem)().ToList()
            If item.DropDownItems.Count = 0 Then
                Yield item
            Else
                For Each leaf In Leaves(item.DropDownItems)
                    Yield leaf
                Next
            End If
        Next
    End Function

    Private Shared Function Screens() As List(Of Form)
        Dim skip = {"Login", "Dashboard", "MainDashboard", "CircularProgressBar", "MessageBoxForm"}
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not skip.Contains(f.GetType().Name)).ToList()
    End Function

    <Fact>
    Public Sub EveryMenuItemThatOpensAScreenOpensItAsAdmin()
        Dim notScreens = {"LogoutAccountToolStripMenuItem", "LogoutAccountToolStripMenuItem1", "ExitToolStripMenuItem",
            "CheckUpdateToolStripMenuItem", "EditProfileToolStripMenuItem", "AboutUsToolStripMenuItem",
            "HelpAndSupportToolStripMenuItem", "ManageSlidersToolStripMenuItem", "ExecutiveBusinessReportToolStripMenuItem",
            "PolicyRenewalToolStripMenuItem", "AssociateSelfAndTeamToolStripMenuItem", "AssociateTeamToolStripMenuItem"}
        Dim late As New List(Of String)
        Dim onLate As ThreadExceptionEventHandler = Sub(s, e) late.Add(e.Exception.Message)
        Using api As New Api()
            AddHandler Application.ThreadException, onLate
            Try
                Run(Async Function()
                           Dim main = Await Enter("admin@valdezo.example", "admin123")
                           Dim failed As New List(Of String)
                           For Each item In Leaves(main.MainMenu.Items).Where(Function(i) Not notScreens.Contains(i.Name)).ToList()
                               For Each f In Screens()
                                   f.Dispose()
                               Next
                               Try
                                   item.PerformClick()
                                   If Screens().Count = 0 Then failed.Add(item.Text & ": no screen")
                               Catch ex As Exception
                                   failed.Add(item.Text & ": " & If(ex.InnerException, ex).Message)
                               End Try
                               Await Task.Delay(100)
                           Next
                           Console.WriteLine("Menu items failing: " & String.Join(vbLf, failed) & vbLf & "Later errors: " & String.Join(" | ", late))
                           Assert.Empty(failed)
                       End Function, 240)
            Finally
                RemoveHandler Application.ThreadException, onLate
            End Try
        End Using
    End Sub

    ' Ui.Run, failing when the forms' loop ended before the body did (an Application.Exit or Restart).
    Private Shared Sub Run(body As Func(Of Task), Optional seconds As Integer = 90)
        Dim finished = False
        Ui.Run(Async Function()
                   Await body()
                   finished = True
               End Function, seconds)
        Assert.True(finished, "the program ended its message loop; messages: " & String.Join(" | ", Ui.Messages))
    End Sub

    ' Raises a control's protected On<Event> method (a grid's cell click, a link's click...).
    Private Shared Sub Raise(target As Object, method As String, arg As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, {arg})
    End Sub

    ' Clicks the Delete button of a row of a grid.
    Private Shared Sub ClickDelete(grid As DataGridView, row As Integer)
        Dim col = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "Delete").Index
        Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(col, row))
    End Sub

    Private Shared Function Jpeg() As String
        Using bmp As New System.Drawing.Bitmap(8, 8)
            Return ValdeZo.ConstFunctions.ImageToBase64(bmp)
        End Using
    End Function

    Private Shared Async Function Said(text As String) As Task
        Await Ui.Until(Function() Ui.Messages.Any(Function(m) m.Contains(text)))
    End Function

    <Fact>
    Public Sub LoginRefusesWrongOrEmptyCredentialsAndForgotPasswordGoesBack()
        Using api As New Api()
            Run(Async Function()
                       Dim login = ValdeZo.My.MyProject.Forms.Login
                       login.Show()
                       login.usernameLogin.Text = "admin@valdezo.example"
                       login.passwordLogin.Text = "wrong"
                       login.loginBTN.PerformClick()
                       Await Ui.Until(Function() Ui.Messages.Count = 1)
                       login.usernameLogin.Text = ""
                       login.passwordLogin.Text = ""
                       login.loginBTN.PerformClick()
                       Await Ui.Until(Function() Ui.Messages.Count = 2)
                       Assert.All(Ui.Messages, Sub(m) Assert.Equal("Please check credentials", m))
                       Assert.Empty(Application.OpenForms.OfType(Of ValdeZo.Dashboard)())
                       Assert.True(Await api.LoginAs("employee@valdezo.example", "employee123"))
                       Assert.Equal("Employee", GLobalData.rank)
                       Raise(login.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(login.LinkLabel1.Links(0)))
                       Dim forget = ValdeZo.My.MyProject.Forms.ForgetPassword
                       Assert.True(forget.Visible)
                       Assert.False(login.Visible)
                       Raise(forget.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(forget.LinkLabel1.Links(0)))
                       Assert.True(login.Visible)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub CheckUpdateShowsUpdateSoftwareOnlyWhenTheServerIsNewer()
        Using api As New Api()
            Run(Async Function()
                       Dim login = ValdeZo.My.MyProject.Forms.Login
                       login.Show()
                       Await login.checkUpdate(GLobalData.APP_API)
                       Assert.Empty(Application.OpenForms.OfType(Of ValdeZo.UpdateSoftware)())
                       GetType(ApiServer.Actions).GetField("Version").SetValue(api.Host.Actions, "1.2.7")
                       Await login.checkUpdate(GLobalData.APP_API)
                       Assert.Equal("New Software update available! v1.2.7", Ui.LastMessage())
                       Dim update = Application.OpenForms.OfType(Of ValdeZo.UpdateSoftware)().Single()
                       Assert.True(update.Visible)
                       Assert.False(login.Visible)
                       update.closeBTN.PerformClick()
                       Assert.True(login.Visible)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub DashboardSendsBackAUserNotFoundOrNotActive()
        Using api As New Api()
            Run(Async Function()
                       Assert.True(Await api.LoginAs("admin@valdezo.example", "admin123"))
                       Dim dash = Application.OpenForms.OfType(Of ValdeZo.Dashboard)().Single()
                       Await Ui.Until(Function() dash.useridLBL.Text = "Administrator")
                       Assert.StartsWith("Login time : 20", dash.logintime.Text)
                       Assert.Equal("v1.2.6", dash.software_version.Text)
                       Dim ghost As New ValdeZo.Dashboard("99")
                       ghost.Show()
                       Await Said("Unfortunatly we can not find your data!")
                       api.Rows("users")(1)("status") = "Deactivate"
                       Ui.Messages.Clear()
                       Dim blocked As New ValdeZo.Dashboard("2")
                       blocked.Show()
                       Await Said("Unfortunatly we can not find your data!")
                       Await Ui.Until(Function() Not blocked.Visible)
                       Assert.True(ValdeZo.My.MyProject.Forms.Login.Visible)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub MainDashboardFillsFromTheStandInRefreshesAndAsksBeforeExit()
        Using api As New Api()
            api.Rows("banks").Add(New JObject From {{"id", "1"}, {"cid", "1"}, {"ac_no", "AC1"}, {"bank_name", "First"}, {"balance", "500"}, {"branch", "Head Office"}, {"address", ""}, {"status", "Active"}})
            Run(Async Function()
                       Dim main = Await Enter("admin@valdezo.example", "admin123")
                       Await Ui.Until(Function() main.bank_details.Rows.Count = 1 AndAlso main.staff.Text = "2")
                       Assert.Equal("1", main.branch.Text)
                       Assert.Equal("10", main.share_price.Text)
                       Assert.Equal("Administrator", main.useridLBL.Text)
                       api.Rows("banks").Add(New JObject From {{"id", "2"}, {"cid", "1"}, {"ac_no", "AC2"}, {"bank_name", "Second"}, {"balance", "9"}, {"branch", ""}, {"address", ""}, {"status", "Active"}})
                       Dim timer = CType(GetType(ValdeZo.MainDashboard).GetField("_Timer1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main), System.Windows.Forms.Timer)
                       Assert.Equal(30000, timer.Interval)
                       Raise(timer, "OnTick", EventArgs.Empty)
                       Await Ui.Until(Function() main.bank_details.Rows.Count = 2)
                       Ui.Answer = DialogResult.No
                       main.ExitToolStripMenuItem.PerformClick()
                       Assert.Equal("Do you want to exit the application?", Ui.LastMessage())
                       Assert.True(main.Visible)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub MenusAreTrimmedByRank()
        Using api As New Api()
            Dim tops = Function(m As ValdeZo.MainDashboard) String.Join(",", m.MainMenu.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
            Run(Async Function()
                       Dim main = Await Enter("admin@valdezo.example", "admin123")
                       Assert.Equal("Admin,Master,Member,Executives,Banking,Policy,Loans,Approval,Modifications,Accounts,Incentive,Reports,HRM,Profile,Software,Help", tops(main))
                   End Function)
            Run(Async Function()
                       Dim main = Await Enter("employee@valdezo.example", "employee123")
                       Assert.Equal("Member,Banking,Policy,Loans,Accounts,Incentive,Reports,Profile,Software,Help", tops(main))
                       ' The sub-menu items the Employee branch names are not top-level items: they stay.
                       Assert.Contains(main.ActiveSoftwareUsersToolStripMenuItem, main.MoreToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)())
                       Assert.Contains(main.DownloadBackupToolStripMenuItem, main.SoftwareToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)())
                   End Function)
            api.Rows("users")(1)("rank") = "Agent"
            Run(Async Function()
                       Dim main = Await Enter("employee@valdezo.example", "employee123")
                       Assert.Contains("You do not have any permission!", Ui.Messages)
                       Assert.True(ValdeZo.My.MyProject.Forms.Login.Visible)
                       Assert.Contains("SMS", tops(main))
                   End Function)
        End Using
    End Sub
End Class
