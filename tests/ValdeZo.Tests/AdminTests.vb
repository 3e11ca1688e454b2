Imports System.IO
Imports System.Reflection
Imports System.Threading


''' <summary>
''' Each test creates an Api inside Using, drives the WinForms screens through their own controls,
''' and checks two things: what the screens show, and the rows in api.Rows that the screens'
''' requests read and change.
''' </summary>
Public Class AdminTests
    ' The leaf items of a menu, depth first.
    Private Shared Iterator Function Leaves(items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        ' OfType skips separators and any other non-menu item. ToList takes a copy of the
        ' collection before yielding, so the caller can change a drop-down while this iterator is
        ' suspended without breaking the enumeration.
        For Each item In items.OfType(Of ToolStripMenuItem)().ToList()
            ' An item with no drop-down items counts as a leaf. An item with sub-items is replaced
            ' by its own leaves, recursively. For example, Admin holding A and B, where B holds C,
            ' yields A and then C.
            If item.DropDownItems.Count = 0 Then
                Yield item
            Else
                ' The recursion yields each nested leaf in turn, so the order stays depth-first: a
                ' sub-menu's leaves come before its later siblings.
                For Each leaf In Leaves(item.DropDownItems)
                    Yield leaf
                Next
            End If
        Next
    End Function

    ''' <summary>
    ''' Only visible forms count. Forms are excluded by their type's short name, so the login, the
    ''' dashboards, the progress bar and the message boxes never count as a screen that a menu item
    ''' opened.
    ''' </summary>
    Private Shared Function Screens() As List(Of Form)
        ' The matching is exact and case-sensitive against GetType().Name, so a renamed form class
        ' would start counting as a screen.
        Dim skip = {"Login", "Dashboard", "MainDashboard", "CircularProgressBar", "MessageBoxForm"}
        Return Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not skip.Contains(f.GetType().Name)).ToList()
    End Function

    <Fact>
    Public Sub EveryMenuItemThatOpensAScreenOpensItAsAdmin()
        ' Items are excluded by their Name, not their Text. Every other leaf must open at least
        ' one screen without throwing.
        Dim notScreens = {"LogoutAccountToolStripMenuItem", "LogoutAccountToolStripMenuItem1", "ExitToolStripMenuItem",
            "CheckUpdateToolStripMenuItem", "EditProfileToolStripMenuItem", "AboutUsToolStripMenuItem",
            "HelpAndSupportToolStripMenuItem", "ManageSlidersToolStripMenuItem", "ExecutiveBusinessReportToolStripMenuItem",
            "PolicyRenewalToolStripMenuItem", "AssociateSelfAndTeamToolStripMenuItem", "AssociateTeamToolStripMenuItem"}
        Dim late As New List(Of String)
        Dim onLate As ThreadExceptionEventHandler = Sub(s, e) late.Add(e.Exception.Message)
        Using api As New Api()
            ' Application.ThreadException is shared by the whole process. The handler is added
            ' just before Try so that the Finally always removes it, and later tests don't collect
            ' into this list.
            AddHandler Application.ThreadException, onLate
            Try
                ' The time limit is 240 seconds instead of Run's default of 90, because every
                ' remaining leaf item gets clicked with a pause after each.
                Run(Async Function()
                           Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                           Dim failed As New List(Of String)
                           ' ToList gathers all the matching leaves before any click, so a handler
                           ' that changes the menu can't change which items this loop visits.
                           For Each item In Leaves(main.MainMenu.Items).Where(Function(i) Not notScreens.Contains(i.Name)).ToList()
                               ' Screens left open by the previous item are disposed first. That
                               ' way a count of zero after the click means this item itself opened
                               ' nothing.
                               For Each f In Screens()
                                   f.Dispose()
                               Next
                               Try
                                   item.PerformClick()
                                   ' The check runs right after PerformClick, so only screens
                                   ' shown during the click are seen.
                                   If Screens().Count = 0 Then failed.Add(item.Text & ": no screen")
                               Catch ex As Exception
                                   ' If(ex.InnerException, ex) reports the inner exception's
                                   ' message when the exception wraps one, and the outer message
                                   ' otherwise.
                                   failed.Add(item.Text & ": " & If(ex.InnerException, ex).Message)
                               End Try
                               ' The 100 ms pause lets the message loop run between clicks. Any
                               ' late ThreadException then lands in late instead of being mixed
                               ' with the next item.
                               Await Task.Delay(100)
                           Next
                           ' All failures are written out before the assertion, so one run shows
                           ' every failing item and the late errors, not just the first one.
                           Console.WriteLine("Menu items failing: " & String.Join(vbLf, failed) & vbLf & "Later errors: " & String.Join(" | ", late))
                           ' Only failed decides the result; late stays informational.
                           Assert.Empty(failed)
                           ' After the sweep, the investment screen is opened once more to check
                           ' its layout through the project's default form instance.
                           main.CompanyInvestmentDipositToolStripMenuItem.PerformClick()
                           Dim inv = ValdeZo.My.MyProject.Forms.CompanyInvestmentDiposit
                           ' Assert.Same compares references: the text box and the date picker
                           ' must both be direct children of this one panel.
                           Assert.Same(inv.Guna2CustomGradientPanel3, inv.Guna2TextBox1.Parent)
                           Assert.Same(inv.Guna2CustomGradientPanel3, inv.Guna2DateTimePicker1.Parent)
                       End Function, 240)
            Finally
                RemoveHandler Application.ThreadException, onLate
            End Try
        End Using
    End Sub

    ' Ui.Run, failing when the forms' loop ended before the body did (an Application.Exit or Restart).
    Private Shared Sub Run(body As Func(Of Task), Optional seconds As Integer = 90)
        ' This local is captured by the lambda and becomes True only after body's task has
        ' completed. If the body does not reach its end, it stays False.
        Dim finished = False
        Ui.Run(Async Function()
                   Await body()
                   finished = True
               End Function, seconds)
        ' The failure text appends every recorded message. That shows what the program said before
        ' its loop ended.
        Assert.True(finished, "the program ended its message loop; messages: " & String.Join(" | ", Ui.Messages))
    End Sub

    ' Raises a control's protected On<Event> method (a grid's cell click, a link's click...).
    Private Shared Sub Raise(target As Object, method As String, arg As EventArgs)
        ' BindingFlags.NonPublic is what reaches the protected On methods. If no method has this
        ' exact name, GetMethod returns Nothing and the call fails. If the name is overloaded,
        ' GetMethod throws AmbiguousMatchException.
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(target, {arg})
    End Sub

    ' Clicks the Delete button of a row of a grid.
    Private Shared Sub ClickDelete(grid As DataGridView, row As Integer)
        ' The column is found by header text, so the test keeps working if columns are reordered.
        ' For example, headers Id, Name, Delete give col = 2. First throws
        ' InvalidOperationException when no header reads "Delete".
        Dim col = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.HeaderText = "Delete").Index
        ' This runs the grid's CellContentClick handlers for cell (col, row) the way a click
        ' would, without needing the grid to be on screen.
        Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(col, row))
    End Sub

    Private Shared Function Jpeg() As String
        ' The Using disposes the bitmap after the text has been produced, since only the text is
        ' needed.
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
                       ' Both the wrong password and the empty fields must produce the same text,
                       ' and nothing else may have been said.
                       Assert.All(Ui.Messages, Sub(m) Assert.Equal("Please check credentials", m))
                       ' A refused login must not have opened any Dashboard.
                       Assert.Empty(Application.OpenForms.OfType(Of ValdeZo.Dashboard)())
                       ' A correct login through the Api sets the shared rank to Employee, while
                       ' the form itself was refused twice.
                       Assert.True(Await api.LoginAs("employee@valdezo.example", "employee123"))
                       Assert.Equal("Employee", GLobalData.rank)
                       ' The first link of the label is clicked through its protected
                       ' OnLinkClicked. The forgot-password screen must replace the login.
                       Raise(login.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(login.LinkLabel1.Links(0)))
                       Dim forget = ValdeZo.My.MyProject.Forms.ForgetPassword
                       Assert.True(forget.Visible)
                       Assert.False(login.Visible)
                       ' The link on the forgot-password screen goes back, so the login is visible
                       ' again.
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
                       ' At the server's own version the check opens no update screen.
                       Await login.checkUpdate(GLobalData.APP_API)
                       Assert.Empty(Application.OpenForms.OfType(Of ValdeZo.UpdateSoftware)())
                       ' The public field Version is set by reflection on the running host's
                       ' Actions instance. The next check then sees a version newer than the one
                       ' it reported before.
                       GetType(ApiServer.Actions).GetField("Version").SetValue(api.Host.Actions, "1.2.7")
                       Await login.checkUpdate(GLobalData.APP_API)
                       ' LastMessage is read right after the awaited check, so the announcement
                       ' must come from that call.
                       Assert.Equal("New Software update available! v1.2.7", Ui.LastMessage())
                       ' Single also proves that only one update screen was opened.
                       Dim update = Application.OpenForms.OfType(Of ValdeZo.UpdateSoftware)().Single()
                       Assert.True(update.Visible)
                       Assert.False(login.Visible)
                       ' Closing the update screen must bring the login back.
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
                       ' The user label fills asynchronously after Show, so the test waits for it
                       ' instead of reading it at once.
                       Await Ui.Until(Function() dash.useridLBL.Text = "Administrator")
                       ' Only the prefix is checked because the rest of the login time varies from
                       ' run to run.
                       Assert.StartsWith("Login time : 20", dash.logintime.Text)
                       Assert.Equal("v1.2.6", dash.software_version.Text)
                       ' A Dashboard built for a user id with no matching row must report that it
                       ' can't find the data.
                       Dim ghost As New ValdeZo.Dashboard("99")
                       ghost.Show()
                       Await Said("Unfortunatly we can not find your data!")
                       api.Rows("users")(1)("status") = "Deactivate"
                       Ui.Messages.Clear()
                       Dim blocked As New ValdeZo.Dashboard("2")
                       blocked.Show()
                       Await Said("Unfortunatly we can not find your data!")
                       ' The blocked dashboard hides itself and hands control back to the default
                       ' login form.
                       Await Ui.Until(Function() Not blocked.Visible)
                       Assert.True(ValdeZo.My.MyProject.Forms.Login.Visible)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub MainDashboardFillsFromTheStandInRefreshesAndAsksBeforeExit()
        Using api As New Api()
            ' This bank row is added before Run, so it is already there when the main dashboard
            ' first loads its bank grid.
            api.Rows("banks").Add(New JObject From {{"id", "1"}, {"cid", "1"}, {"ac_no", "AC1"}, {"bank_name", "First"}, {"balance", "500"}, {"branch", "Head Office"}, {"address", ""}, {"status", "Active"}})
            Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       ' Both parts of the condition must hold: the first load shows the seeded
                       ' bank, and staff counts the two seeded users.
                       Await Ui.Until(Function() Ui.Count(main.bank_details) = 1 AndAlso main.staff.Text = "2")
                       Assert.Equal("1", main.branch.Text)
                       Assert.Equal("10", main.share_price.Text)
                       Assert.Equal("Administrator", main.useridLBL.Text)
                       ' The timer is read by reflection from the _Timer1 field, the field Visual
                       ' Basic keeps behind a WithEvents member.
                       Dim timer = CType(GetType(ValdeZo.MainDashboard).GetField("_Timer1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main), System.Windows.Forms.Timer)
                       ' Waiting until the timer is enabled ensures the refresh cycle has started
                       ' before a tick is forced.
                       Await Ui.Until(Function() timer.Enabled)
                       Assert.True(main.businessReport.Columns.Contains("Active members"))
                       ' This second bank is added after the first load, so it can appear only
                       ' through a refresh.
                       api.Rows("banks").Add(New JObject From {{"id", "2"}, {"cid", "1"}, {"ac_no", "AC2"}, {"bank_name", "Second"}, {"balance", "9"}, {"branch", ""}, {"address", ""}, {"status", "Active"}})
                       Assert.Equal(30000, timer.Interval)
                       ' OnTick is raised directly instead of waiting the 30000 ms interval. The
                       ' grid then must reach two rows.
                       Raise(timer, "OnTick", EventArgs.Empty)
                       Await Ui.Until(Function() Ui.Count(main.bank_details) = 2)
                       ' The next confirmation is answered No. The exit item must ask its question
                       ' and leave the form visible.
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
            ' Joins the top-level item texts with commas, for example "Admin,Master". This lets
            ' one Equal compare both which menus are shown and their order.
            Dim tops = Function(m As ValdeZo.MainDashboard) String.Join(",", m.MainMenu.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text))
            ' The six sub-menu items the Employee branch takes away, each with the menu that holds it.
            Dim adminOnly = Function(m As ValdeZo.MainDashboard) New Dictionary(Of ToolStripMenuItem, ToolStripMenuItem) From {
                {m.ActiveSoftwareUsersToolStripMenuItem, m.MoreToolStripMenuItem}, {m.AddNewUserToolStripMenuItem, m.MoreToolStripMenuItem},
                {m.MemberAssociateRankPromotionToolStripMenuItem, m.MemberToolStripMenuItem}, {m.IncentiveChartToolStripMenuItem, m.IncentiveToolStripMenuItem},
                {m.IncentiveMasterToolStripMenuItem, m.MasterToolStripMenuItem}, {m.DownloadBackupToolStripMenuItem, m.SoftwareToolStripMenuItem}}
            Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       ' The admin sees all sixteen top menus in this order.
                       Assert.Equal("Admin,Master,Member,Executives,Banking,Policy,Loans,Approval,Modifications,Accounts,Incentive,Reports,HRM,Profile,Software,Help", tops(main))
                       ' Assert.Subset takes the superset first. All six admin-only items must be
                       ' reachable leaves for the admin.
                       Assert.Subset(New HashSet(Of ToolStripMenuItem)(Leaves(main.MainMenu.Items)), New HashSet(Of ToolStripMenuItem)(adminOnly(main).Keys))
                   End Function)
            Run(Async Function()
                       Dim main = Await Ui.EnterMain("employee@valdezo.example", "employee123")
                       ' The employee sees ten top menus. Admin, Master, Executives, Approval,
                       ' Modifications and HRM are gone.
                       Assert.Equal("Member,Banking,Policy,Loans,Accounts,Incentive,Reports,Profile,Software,Help", tops(main))
                       Dim reachable = Leaves(main.MainMenu.Items).ToList()
                       For Each pair In adminOnly(main)
                           Assert.DoesNotContain(pair.Key, reachable)
                           ' The second check looks inside the parent's own drop-down. An item
                           ' whose parent left the top menu, such as one under Master, is also
                           ' shown to be removed from that parent.
                           Assert.DoesNotContain(pair.Key, pair.Value.DropDownItems.Cast(Of ToolStripItem)())
                       Next
                       ' Their neighbours stay and still open their screens.
                       For Each kept In {main.ChangePasswordToolStripMenuItem, main.MemberClosureToolStripMenuItem, main.ExecutiveIncentivesToolStripMenuItem, main.APIStatusToolStripMenuItem}
                           Assert.Contains(kept, reachable)
                           For Each f In Screens()
                               f.Dispose()
                           Next
                           kept.PerformClick()
                           Assert.NotEmpty(Screens())
                       Next
                   End Function)
            ' The employee row's rank is changed to one the menus don't handle, before a third
            ' login.
            api.Rows("users")(1)("rank") = "Agent"
            Run(Async Function()
                       Dim main = Await Ui.EnterMain("employee@valdezo.example", "employee123")
                       ' An unknown rank gets the permission message, falls back to the login, and
                       ' leaves no top menu at all.
                       Assert.Contains("You do not have any permission!", Ui.Messages)
                       Assert.True(ValdeZo.My.MyProject.Forms.Login.Visible)
                       Assert.Equal("", tops(main))
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub CompanyRegisterLoadsUpdatesAndChangesTheLogo()
        Using api As New Api()
            Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       ' This item opens the company register, and Single proves it opened exactly
                       ' one.
                       main.Test2ToolStripMenuItem.PerformClick()
                       Dim reg = Application.OpenForms.OfType(Of ValdeZo.CompanyRegister)().Single()
                       ' The fields load asynchronously, so the test waits for the name before
                       ' reading the other fields.
                       Await Ui.Until(Function() reg.cname.Text = "ValdeZo Co-operative Bank")
                       Assert.Equal("27AAACV0000A1Z5", reg.cgst.Text)
                       reg.cname.Text = "ValdeZo Bank"
                       reg.updateCompany.PerformClick()
                       Await Said("Company details updated successfully")
                       ' The update is checked on the server's row, not only on the form.
                       Assert.Equal("ValdeZo Bank", api.Rows("companies")(0)("name").ToString())
                       Assert.Equal("Wednesday, April 1, 2020", api.Rows("companies")(0)("reg_date").ToString())
                       ' With no image text, the logo button refuses at once. LastMessage is read
                       ' without waiting.
                       reg.base64.Text = ""
                       reg.Guna2Button1.PerformClick()
                       Assert.Equal("Please select a valid photo", Ui.LastMessage())
                       reg.base64.Text = Jpeg()
                       reg.Guna2Button1.PerformClick()
                       Await Said("Logo updated successfully")
                       Dim logo = api.Rows("companies")(0)("logo").ToString()
                       Assert.True(File.Exists(api.Host.Store.ImagePath(logo)))
                       ' A new register for the current user reloads from the server. Its logo
                       ' width of 8 shows that the stored image is the uploaded one.
                       Dim again As New ValdeZo.CompanyRegister(GLobalData.uid)
                       again.Show()
                       Await Ui.Until(Function() again.cname.Text = "ValdeZo Bank")
                       Assert.Equal(8, again.clogo.Image.Width)
                       ' No message in the whole test may start with "Error".
                       Assert.DoesNotContain(Ui.Messages, Function(m) m.StartsWith("Error"))
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub CapitalShareAndBankScreensListAddAndDelete()
        Using api As New Api()
            Run(Async Function()
                       Assert.True(Await api.LoginAs("admin@valdezo.example", "admin123"))
                       Dim capital = ValdeZo.My.MyProject.Forms.CapitalManagement
                       capital.Show()
                       capital.authority.Text = "500000"
                       capital.paidup.Text = "250000"
                       capital.isMandatory.Checked = True
                       capital.saveCapital.PerformClick()
                       ' The grid is waited on before the message, because the message alone does
                       ' not prove the list has reloaded.
                       Await Ui.Until(Function() Ui.Count(capital.capitalLists) = 1)
                       Assert.Equal("Capital added successfully", Ui.LastMessage())
                       ' The check box is stored as the text "True".
                       Assert.Equal("True", api.Rows("capital")(0)("mandatory").ToString())
                       ' Deleting row 0 must empty both the grid and the rows on the server.
                       ClickDelete(capital.capitalLists, 0)
                       Await Ui.Until(Function() Ui.Count(capital.capitalLists) = 0)
                       Assert.Empty(api.Rows("capital"))
                       ' Saving again now gives the capital failure message and adds no row.
                       capital.saveCapital.PerformClick()
                       Await Said("Failed: enter the authorised and paid-up capital")
                       Assert.Empty(api.Rows("capital"))

                       Dim share = ValdeZo.My.MyProject.Forms.ShareConfiguration
                       share.Show()
                       Await Ui.Until(Function() Ui.Count(share.DataGridView1) = 1)
                       share.per_share_amount.Text = "20"
                       share.updateCompany.PerformClick()
                       ' The wait needs both the single row and the recomputed available-share
                       ' value after the price change.
                       Await Ui.Until(Function() Ui.Count(share.DataGridView1) = 1 AndAlso share.DataGridView1.Rows(0).Cells("Available share").Value.ToString() = "50000")
                       ' Text that is not a number is refused as a share price.
                       share.per_share_amount.Text = "abc"
                       share.updateCompany.PerformClick()
                       Await Said("Failed: enter a share price above zero")

                       Dim banks = ValdeZo.My.MyProject.Forms.BankManagement
                       banks.Show()
                       ' The wait requires the grid to match the row count and the new account to
                       ' be stored. A reload that is still pending can't pass for either account.
                       For Each ac In {"AC-1", "AC-2"}
                           banks.ac_no.Text = ac
                           banks.bank_name.Text = "Bank " & ac
                           banks.opening_dr.Text = "1000"
                           banks.opening_cr.Text = "100"
                           banks.close.PerformClick()
                           Await Ui.Until(Function() Ui.Count(banks.DataGridView1) = api.Rows("banks").Count AndAlso api.Rows("banks").Any(Function(b) b("ac_no").ToString() = ac))
                       Next
                       ' The balance is the opening debit minus the opening credit: 1000 − 100 =
                       ' 900.
                       Assert.Equal("900", api.Rows("banks")(0)("balance").ToString())
                       ' The boxes still hold AC-2, so a second save hits the duplicate check.
                       banks.close.PerformClick()
                       Await Said("Failed: this account number already exists")
                       ' Deleting grid row 0 must remove AC-1 and keep AC-2 on the server.
                       ClickDelete(banks.DataGridView1, 0)
                       Await Ui.Until(Function() Ui.Count(banks.DataGridView1) = 1)
                       Assert.Equal("AC-2", api.Rows("banks").Single()("ac_no").ToString())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub DirectorRegisterAddsWithFourImagesAndDeletes()
        Using api As New Api()
            ' One bank row gives the deposit combo exactly one item to select.
            api.Rows("banks").Add(New JObject From {{"id", "1"}, {"cid", "1"}, {"ac_no", "AC1"}, {"bank_name", "First"}})
            Run(Async Function()
                       Assert.True(Await api.LoginAs("admin@valdezo.example", "admin123"))
                       Dim dir = ValdeZo.My.MyProject.Forms.DirectorRegister
                       dir.Show()
                       Await Ui.Until(Function() dir.diposit_ac.Items.Count = 1)
                       Assert.Equal("Head Office", dir.office_name.Items(0).ToString())
                       For Each name In {"Ravi", "Mira"}
                           dir.dname.Text = name
                           dir.office_name.SelectedIndex = 0
                           dir.diposit_ac.SelectedIndex = 0
                           ' Each pass sets all four image boxes, since the director record stores
                           ' four image files.
                           For Each box In {dir.photoImg, dir.signImg, dir.panImg, dir.aadharImg}
                               box.Image = New System.Drawing.Bitmap(8, 8)
                           Next
                           dir.close.PerformClick()
                           Await Ui.Until(Function() dir.DataGridView1.Rows.Cast(Of DataGridViewRow)().Any(Function(r) CStr(r.Cells("Name").Value) = name))
                       Next
                       ' After a successful save, the photo box is empty again and the date picker
                       ' has not been disposed.
                       Assert.True(Not dir.dob.IsDisposed AndAlso dir.photoImg.Image Is Nothing)
                       For Each box In {dir.photoImg, dir.signImg, dir.panImg, dir.aadharImg}
                           box.Image = New System.Drawing.Bitmap(8, 8)
                       Next
                       dir.close.PerformClick()
                       Await Said("Failed: enter the director's name")
                       Assert.NotNull(dir.photoImg.Image)
                       Dim row = api.Rows("directors")(0)
                       ' The office and the deposit account are stored as the combo items' text.
                       Assert.Equal("Head Office|AC1", row("office_name").ToString() & "|" & row("diposit_ac").ToString())
                       ' Each of the four image fields must name a file in the host's image store.
                       For Each f In {"photo", "signature", "pan_photo", "aadhar_photo"}
                           Assert.True(File.Exists(api.Host.Store.ImagePath(row(f).ToString())))
                       Next
                       ' Deleting grid row 0 removes the first director and leaves the second.
                       ClickDelete(dir.DataGridView1, 0)
                       Await Ui.Until(Function() Ui.Count(dir.DataGridView1) = 1)
                       Assert.Equal("Mira", api.Rows("directors").Single()("name").ToString())
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub StateAndBranchMastersListAddAndDelete()
        Using api As New Api()
            Run(Async Function()
                       Assert.True(Await api.LoginAs("admin@valdezo.example", "admin123"))
                       Dim states = ValdeZo.My.MyProject.Forms.StateMaster
                       states.Show()
                       For Each title In {"Kerala", "Goa"}
                           states.stitle.Text = title
                           states.save.PerformClick()
                           ' The same wait as for the banks: the grid matches the row count and
                           ' the title is stored.
                           Await Ui.Until(Function() Ui.Count(states.DataGridView1) = api.Rows("states").Count AndAlso api.Rows("states").Any(Function(x) x("title").ToString() = title))
                       Next
                       states.stitle.Text = "Goa"
                       states.save.PerformClick()
                       Await Said("Failed: this state already exists")
                       ' Row 1 is the second state added. Deleting it leaves the first one.
                       ClickDelete(states.DataGridView1, 1)
                       Await Ui.Until(Function() Ui.Count(states.DataGridView1) = 1)
                       Assert.Equal("Kerala", api.Rows("states").Single()("title").ToString())

                       Dim branches = ValdeZo.My.MyProject.Forms.BranchMaster
                       branches.Show()
                       ' The state combo lists only the remaining state, and the grid holds the
                       ' one seeded branch.
                       Await Ui.Until(Function() branches.mstate.Items.Count = 1 AndAlso Ui.Count(branches.DataGridView1) = 1)
                       For Each name In {"North", "South"}
                           branches.office_name.Text = name
                           branches.mstate.SelectedIndex = 0
                           ' The office code is the name's first letter, "N" or "S".
                           branches.office_code.Text = name.Substring(0, 1)
                           branches.save.PerformClick()
                           Await Ui.Until(Function() branches.DataGridView1.Rows.Cast(Of DataGridViewRow)().Any(Function(r) CStr(r.Cells("Office name").Value) = name))
                       Next
                       ' Index 2 is the second added branch, after the seeded branch and the first
                       ' added one. It got the only state.
                       Assert.Equal("Kerala", api.Rows("branches")(2)("state").ToString())
                       branches.office_name.Text = "North"
                       branches.office_code.Text = "N2"
                       branches.save.PerformClick()
                       Await Said("Failed: this branch already exists")
                       ' A duplicate name is refused even with a different code, and the inputs
                       ' keep what was typed.
                       Assert.Equal("North|N2", branches.office_name.Text & "|" & branches.office_code.Text)
                       branches.office_name.Text = ""
                       branches.save.PerformClick()
                       ' An empty name gives its own failure message.
                       Await Said("Failed: enter the branch's name")
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub SoftwareUsersAddEditDeleteAndTheAddedUserLogsIn()
        Using api As New Api()
            Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.AddNewUserToolStripMenuItem.PerformClick()
                       Dim users = ValdeZo.My.MyProject.Forms.SoftwareUsers
                       ' The grid holds the two seeded users and the branch combo the one seeded
                       ' branch before the add.
                       Await Ui.Until(Function() Ui.Count(users.DataGridView1) = 2 AndAlso users.branch.Items.Count = 1)
                       users.uname.Text = "Clerk"
                       users.uemail.Text = "clerk@valdezo.example"
                       users.upassword.Text = "clerk1"
                       users.upermission.SelectedItem = "Employee"
                       users.branch.SelectedIndex = 0
                       users.uadd.PerformClick()
                       Await Ui.Until(Function() Ui.Count(users.DataGridView1) = 3)
                       ' The inputs still hold the new user, so a second add is refused by email.
                       users.uadd.PerformClick()
                       Await Said("Failed: a user with this email already exists")
                       ' A content click on cell (1, 2) of the third row fills the inputs with
                       ' that user.
                       Raise(users.DataGridView1, "OnCellContentClick", New DataGridViewCellEventArgs(1, 2))
                       Assert.Equal("clerk@valdezo.example", users.uemail.Text)
                       ' The password column stays hidden, and the password box masks its text: a
                       ' PasswordChar of NUL would show the text.
                       Assert.False(users.DataGridView1.Columns("Password").Visible)
                       Assert.NotEqual(ChrW(0), users.upassword.PasswordChar)
                       users.uname.Text = "Head Clerk"
                       users.uupdate.PerformClick()
                       ' The update is checked in the grid's third row by its Name column.
                       Await Ui.Until(Function() users.DataGridView1.Rows(2).Cells("Name").Value.ToString() = "Head Clerk")
                       Dim clerk = api.Rows("users")(2)
                       ' Rank, branch and status are stored as chosen, with the new user active.
                       Assert.Equal("Employee|Head Office|Active", clerk("rank").ToString() & "|" & clerk("branch").ToString() & "|" & clerk("status").ToString())
                       ' The user added through the screen can log in with the password given
                       ' there.
                       Assert.True(Await api.LoginAs("clerk@valdezo.example", "clerk1"))
                       Assert.Equal("Employee", GLobalData.rank)
                       ClickDelete(users.DataGridView1, 2)
                       Await Said("User deleted successfully")
                       Assert.Equal(2, api.Rows("users").Count)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub ChangeSelfPasswordChangesItOnlyWhenBothBoxesMatch()
        Using api As New Api()
            Run(Async Function()
                       Dim main = Await Ui.EnterMain("employee@valdezo.example", "employee123")
                       main.ChangePasswordToolStripMenuItem.PerformClick()
                       Dim change = ValdeZo.My.MyProject.Forms.ChangeSelfPassword
                       Await Ui.Until(Function() change.mname.Text = "Employee")
                       Assert.Equal("employee@valdezo.example", change.email.Text)
                       ' Mismatched boxes show no message this test waits on, so a fixed 300 ms
                       ' pause stands in for a wait before the row is checked unchanged.
                       change.npassword.Text = "new1"
                       change.ncpassword.Text = "new2"
                       change.updateAccount.PerformClick()
                       Await Task.Delay(300)
                       Assert.Equal("employee123", api.Rows("users")(1)("password").ToString())
                       change.ncpassword.Text = "new1"
                       change.updateAccount.PerformClick()
                       Await Said("Password changed successfully")
                       ' After the change, only the new password logs in.
                       Assert.False(Await api.LoginAs("employee@valdezo.example", "employee123"))
                       Assert.True(Await api.LoginAs("employee@valdezo.example", "new1"))
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub PrintFormShowsTheDocumentForAnAccount()
        Using api As New Api()
            ' This account row is what the passbook document is looked up from.
            api.Rows("accounts").Add(New JObject From {{"id", "7"}, {"cid", "1"}, {"acc_no", "SB0007"}, {"name", "Asha"}})
            Run(Async Function()
                       Assert.True(Await api.LoginAs("admin@valdezo.example", "admin123"))
                       Dim print = ValdeZo.My.MyProject.Forms.PrintForm
                       ' The public fields are set before Show, so the first load builds the
                       ' document from them.
                       print.print = "PASSBOOK"
                       print.table_name = "accounts"
                       print.type = "passbook"
                       print.value = "SB0007"
                       print.Show()
                       Await Ui.Until(Function() print.document.Text.Contains("name: Asha"))
                       Assert.StartsWith("PASSBOOK", print.document.Text)
                       ' getDocument is awaited directly with an account number that has no row,
                       ' and the document then says nothing matched.
                       print.value = "SB9999"
                       Await print.getDocument()
                       Assert.Contains("Nothing matched", print.document.Text)
                   End Function)
        End Using
    End Sub

    <Fact>
    Public Sub APIStatusReportsTheServerAndBackupDownloadWritesTheCompanysData()
        Using api As New Api()
            Run(Async Function()
                       Dim main = Await Ui.EnterMain("admin@valdezo.example", "admin123")
                       main.APIStatusToolStripMenuItem.PerformClick()
                       Dim status = ValdeZo.My.MyProject.Forms.APIStatus
                       Await Ui.Until(Function() status.statusLBL.Text = "Status : Online")
                       Assert.Equal("Server version : 1.2.6", status.serverVersionLBL.Text)
                       ' The API label shows the Api root followed by "/api".
                       Assert.Equal("API : " & api.Root & "/api", status.apiLBL.Text)
                       ' The server's version field is raised by reflection. A refresh must show
                       ' the new value.
                       GetType(ApiServer.Actions).GetField("Version").SetValue(api.Host.Actions, "1.3.0")
                       status.refreshBTN.PerformClick()
                       Await Ui.Until(Function() status.serverVersionLBL.Text = "Server version : 1.3.0")
                       main.DownloadBackupToolStripMenuItem.PerformClick()
                       Dim backup = ValdeZo.My.MyProject.Forms.BackupDownload
                       Assert.True(backup.Visible)
                       ' The backup file is written into the Api's own folder.
                       Dim file = Path.Combine(api.Folder, "backup.json")
                       Assert.True(Await backup.downloadBackup(file))
                       Assert.Equal("Backup saved to " & file, Ui.LastMessage())
                       Dim data = JObject.Parse(IO.File.ReadAllText(file))
                       ' The file holds the tables as JSON, with both user rows and the company
                       ' row.
                       Assert.Equal(2, data("users").Count())
                       Assert.Equal("ValdeZo Co-operative Bank", data("companies")(0)("name").ToString())
                       ' The backup address now points to a path the host does not serve. The
                       ' download returns False and reports the 404.
                       GLobalData.APP_BACKUP_API = api.Root & "/nothing/"
                       Assert.False(Await backup.downloadBackup(file))
                       Assert.Equal("Error: 404", Ui.LastMessage())
                   End Function)
        End Using
    End Sub
End Class
