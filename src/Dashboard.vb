' Builds the main window shown after login and handles its exits, logouts and page switches. The
' constructor passes the APP_API value and its own string argument to setENV, reads shared values
' from MyConfig.GLobalData to fill the labels and the company button, checks the network and then
' builds a menu strip in code. The two shared network helpers scan the machine's interfaces and
' stop at the first match. The exit paths from the keyboard, the Exit menu item and the close
' button each ask Yes/No before Application.Exit, while the Exit item built in code exits at once.
' The logout handlers here all call logoutFunc.
Imports System.Net.NetworkInformation
Imports Guna.UI2.WinForms

Partial Public Class Dashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds four string values for a user, with no logic of its own.
    ''' </summary>
    Public Class UserRequiredData
        Public Property name As String
        Public Property id As String
        Public Property status As String
        Public Property login As String
    End Class

    Private Sub Dashboard_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        ' Control and Alt must both be held. Ctrl+Alt+X goes through the exit prompt and
        ' Ctrl+Alt+L logs out. The form's own KeyDown only sees keys that no child control takes,
        ' unless KeyPreview is on.
        If e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.X Then
            exitConf()
        ElseIf e.Control AndAlso e.Alt AndAlso e.KeyCode = Keys.L Then
            logoutFunc()
        End If
    End Sub

    Sub logoutFunc()
        ' Hides this form, then Restart closes this instance and starts a new one, which brings
        ' the user back to the start of the app.
        Me.Hide()
        Application.Restart()
    End Sub

    ''' <summary>
    ''' Shows the given form without hiding this one, so both stay open. The handlers below that
    ''' switch pages hide this form themselves.
    ''' </summary>
    Sub gotopage(myform As Form)
        myform.Show()
    End Sub

    Sub exitConf()
        ' Application.Exit runs only when the answer is Yes. No leaves the form unchanged.
        If MessageBox.Show("Do you want to exit the application?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbYes Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Returns True for the first interface other than loopback whose status is Up, and False when there is none or
    ''' enumeration throws.
    ''' </summary>
    Public Shared Function IsNetworkAvailable() As Boolean
        Try
            Dim interfaces As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()

            ' Check the status of all network interfaces
            For Each netInterface In interfaces
                ' Only status and type are checked here, so a tunnel that is Up counts as
                ' available. GetNetworkSpeed also skips Tunnel, so the two helpers can pick
                ' different interfaces.
                If netInterface.OperationalStatus = OperationalStatus.Up AndAlso netInterface.NetworkInterfaceType <> NetworkInterfaceType.Loopback Then
                    Return True
                End If
            Next

            Return False
        Catch ex As Exception
            ' An exception gives the same False as finding no interface, so callers cannot tell
            ' the two cases apart.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the speed of the first Up interface other than loopback or tunnel in enumeration order, not the fastest, or 0 when
    ''' none is Up or enumeration throws.
    ''' </summary>
    Public Shared Function GetNetworkSpeed() As Long
        Try
            Dim interfaces As NetworkInterface() = NetworkInterface.GetAllNetworkInterfaces()

            ' Check the status and speed of all network interfaces
            For Each netInterface In interfaces
                If netInterface.OperationalStatus = OperationalStatus.Up AndAlso netInterface.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso netInterface.NetworkInterfaceType <> NetworkInterfaceType.Tunnel Then
                    ' Speed is in bits per second, so a 100 Mbps adapter returns 100,000,000.
                    Return netInterface.Speed
                End If
            Next

            Return 0
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Sub Dashboard_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close by the user, such as the title bar X or Alt+F4, gets the prompt. Closes
        ' caused by Application.Exit or Application.Restart arrive with a different CloseReason
        ' and pass straight through, so the Exit call on Yes does not prompt a second time.
        If e.CloseReason = CloseReason.UserClosing Then
            If MessageBox.Show("Do you want to exit the application?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbYes Then
                Application.Exit()
            Else
                ' Cancelling keeps the form open when the answer is No.
                e.Cancel = True
            End If
        End If
    End Sub

    Public Sub New(data As String)
        InitializeComponent()
        ' setENV runs before any of the GLobalData reads that follow it.
        setENV(MyConfig.GLobalData.APP_API, data)
        ' An empty rank hides gunaBTN2, the button that otherwise hides this form and shows
        ' MainDashboard.
        If MyConfig.GLobalData.rank = "" Then
            gunaBTN2.Hide()
        End If
        gunaBTN2.Text = "Enter " + MyConfig.GLobalData.company
        logintime.Text = "Login time : " + MyConfig.GLobalData.logintime
        ' Any interface other than loopback reporting Up counts as online, so this does not
        ' prove the internet can be reached.
        If IsNetworkAvailable() Then
            ' The bits-per-second value is divided by 1024 twice, and CLng rounds the result. For
            ' example, 100,000,000 gives about 95.37, which shows as 95. If the only Up interface
            ' is a tunnel, this branch is still taken but GetNetworkSpeed returns 0, so the label
            ' shows 0.
            Dim netSpeed As Long = CLng(GetNetworkSpeed() / 1024 / 1024)
            networklbl.Text = "Network : Available " + netSpeed.ToString() + " MB/S"
        Else
            networklbl.Text = "Network Availibility : Offline"
            MessageBox.Show("You are offline! you can not proceed...", "No Internet", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' Application.Exit does not stop this constructor, so the menu below is still built
            ' after the offline message.
            Application.Exit()
        End If
        ' MenuStrip created
        Dim MainMenu As New MenuStrip()

        ' Menu created
        Dim AdminMenu As New ToolStripMenuItem("Admin")
        ' Menu items created
        Dim BankingMenu As New ToolStripMenuItem("Master")

        ' Menu items for Administrator
        Dim AdminOptionFirst As New ToolStripMenuItem("Member")
        Dim AdminOptionSecond As New ToolStripMenuItem("Share")
        Dim AdminOptionThird As New ToolStripMenuItem("Executives")

        ' MEnu items for Loan 
        Dim BankOptionFirst As New ToolStripMenuItem("Banking")
        Dim BankOptionSecond As New ToolStripMenuItem("Investments")
        Dim BankOptionThird As New ToolStripMenuItem("Loans")
        Dim BankOptionFour As New ToolStripMenuItem("Approval")
        Dim BankOptionFive As New ToolStripMenuItem("Modifications")
        Dim BankOptionSix As New ToolStripMenuItem("Account")
        Dim BankOptionSeven As New ToolStripMenuItem("Incentive")
        Dim BankOptionEight As New ToolStripMenuItem("Maturity")

        Dim OptionFive As New ToolStripMenuItem("Reports")
        Dim hrmModule As New ToolStripMenuItem("HRM")
        Dim ControllerModule As New ToolStripMenuItem("App Controller")
        Dim smsModule As New ToolStripMenuItem("SMS")
        Dim ProfileMenu As New ToolStripMenuItem("Profile")
        Dim HelpMenu As New ToolStripMenuItem("Help & Supports")

        ' Add MAIN MENU
        MainMenu.Items.Add(AdminMenu)


        ' Add Child Menu strip to MAIN MENU
        MainMenu.Items.Add(BankingMenu)
        'Admin Area
        MainMenu.Items.Add(AdminOptionFirst)
        MainMenu.Items.Add(AdminOptionSecond)
        MainMenu.Items.Add(AdminOptionThird)
        'end

        MainMenu.Items.Add(BankOptionSix)
        MainMenu.Items.Add(BankOptionSecond)
        MainMenu.Items.Add(BankOptionThird)
        MainMenu.Items.Add(BankOptionFour)
        MainMenu.Items.Add(BankOptionFive)
        MainMenu.Items.Add(BankOptionSix)
        MainMenu.Items.Add(BankOptionSeven)
        MainMenu.Items.Add(BankOptionEight)

        MainMenu.Items.Add(OptionFive)
        MainMenu.Items.Add(hrmModule)
        MainMenu.Items.Add(ControllerModule)
        MainMenu.Items.Add(ProfileMenu)
        MainMenu.Items.Add(HelpMenu)

        ' These eight items, followed by Exit, make up the Admin drop-down in the order they are
        ' added below.
        Dim Module1 As New ToolStripMenuItem("Company Register")
        Dim Module2 As New ToolStripMenuItem("Capital Management")
        Dim Module3 As New ToolStripMenuItem("Share Management")
        Dim Module4 As New ToolStripMenuItem("Bank Master")
        Dim Module5 As New ToolStripMenuItem("Company Director Register")
        Dim Module6 As New ToolStripMenuItem("Member Entry Validation")
        Dim Module7 As New ToolStripMenuItem("New Unencumbered Diposit")
        Dim Module8 As New ToolStripMenuItem("Internal Messages")
        Dim exitMenuItem As New ToolStripMenuItem("Exit")

        AdminMenu.DropDownItems.Add(Module1)
        AdminMenu.DropDownItems.Add(Module2)
        AdminMenu.DropDownItems.Add(Module3)
        AdminMenu.DropDownItems.Add(Module4)
        AdminMenu.DropDownItems.Add(Module5)
        AdminMenu.DropDownItems.Add(Module6)
        AdminMenu.DropDownItems.Add(Module7)
        AdminMenu.DropDownItems.Add(Module8)
        AdminMenu.DropDownItems.Add(exitMenuItem)

        Dim employeeMenuItem As New ToolStripMenuItem("Master Module")
        Dim employeeModule As New ToolStripMenuItem("Employee Module")

        ' Create child menu items for "Employee"
        Dim value4 As New ToolStripMenuItem("Employee Interview")
        Dim valuePrice As New ToolStripMenuItem("Employee Enrollment")
        Dim rquest_buy As New ToolStripMenuItem("Employee Master")
        Dim value2 As New ToolStripMenuItem("Search Employee")
        Dim value3 As New ToolStripMenuItem("Employee Salary")
        Dim shiftmanagement As New ToolStripMenuItem("Employee Shift Management")
        Dim leavemanagement As New ToolStripMenuItem("Employee Leave Management")
        Dim leaverequisition As New ToolStripMenuItem("Employee Leave Requisition")
        Dim employeeAttendance As New ToolStripMenuItem("Employee Attendance")
        Dim periodSalary As New ToolStripMenuItem("Employee Salary Period")
        Dim salaryGeneration As New ToolStripMenuItem("Employee Salary Generation")
        Dim salaryDetails As New ToolStripMenuItem("Employee Salary Details")
        Dim salaryPayment As New ToolStripMenuItem("Salary Payment")
        Dim employeeIdCard As New ToolStripMenuItem("Employee ID Card")

        employeeModule.DropDownItems.Add(rquest_buy)
        employeeModule.DropDownItems.Add(value2)
        employeeModule.DropDownItems.Add(value3)
        ' The separators split Employee Module into three groups: records, then shift, leave and
        ' attendance, then salary and the ID card.
        employeeModule.DropDownItems.Add(New ToolStripSeparator())
        employeeModule.DropDownItems.Add(shiftmanagement)
        employeeModule.DropDownItems.Add(leavemanagement)
        employeeModule.DropDownItems.Add(leaverequisition)
        employeeModule.DropDownItems.Add(employeeAttendance)
        employeeModule.DropDownItems.Add(New ToolStripSeparator())
        employeeModule.DropDownItems.Add(periodSalary)
        employeeModule.DropDownItems.Add(salaryGeneration)
        employeeModule.DropDownItems.Add(salaryDetails)
        employeeModule.DropDownItems.Add(salaryPayment)
        employeeModule.DropDownItems.Add(employeeIdCard)

        ' HRM holds Master Module, Employee Module and the interview and enrollment items
        ' directly. The other employee items sit one level deeper under Employee Module.
        hrmModule.DropDownItems.Add(employeeMenuItem)
        hrmModule.DropDownItems.Add(employeeModule)
        hrmModule.DropDownItems.Add(value4)
        hrmModule.DropDownItems.Add(valuePrice)

        ' This is the only item in the code-built menu given a handler. ExtBTN exits without the
        ' prompt that the other exit paths show.
        AddHandler exitMenuItem.Click, AddressOf ExtBTN


    End Sub

    ''' <summary>
    ''' Shows the message, hides this form and shows Login. Because this form is only hidden, not
    ''' closed, it stays in memory.
    ''' </summary>
    Sub blocked()
        MessageBox.Show("Unfortunatly we can not find your data! Please try again later...", "User Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Hide()
        Login.Show()
    End Sub

    Private Sub Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title and version label are filled on Load, after the constructor has run. For
        ' example, an APP_VER of 1.2 shows as v1.2.
        Me.Text = MyConfig.GLobalData.APP_NAME
        software_version.Text = "v" + MyConfig.GLobalData.APP_VER

    End Sub

    Private Sub ExtBTN(sender As Object, e As EventArgs)
        Application.Exit()
    End Sub


    ''' <summary>
    ''' Logs out through logoutFunc, the same as Ctrl+Alt+L.
    ''' </summary>
    Private Sub LogoutAccountToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogoutAccountToolStripMenuItem.Click
        logoutFunc()
    End Sub

    Private Sub ActiveInactiveMemberAssociateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActiveInactiveMemberAssociateToolStripMenuItem.Click

    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' This is the same prompt as exitConf, written out again.
        If MessageBox.Show("Do you want to exit the application?", "Exit Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbYes Then
            Application.Exit()
        End If
    End Sub

    Private Sub Guna2HtmlLabel4_Click(sender As Object, e As EventArgs) Handles Guna2HtmlLabel4.Click

    End Sub


    Private Sub Guna2Button1_Click(sender As Object, e As EventArgs) Handles Guna2Button1.Click
        ' Logs out through logoutFunc, the same as the other logout handlers.
        logoutFunc()

    End Sub

    Private Sub LogoutAccountToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LogoutAccountToolStripMenuItem1.Click
        logoutFunc()
    End Sub

    Private Sub Guna2ImageButton1_Click(sender As Object, e As EventArgs) Handles Guna2ImageButton1.Click
        ' UseShellExecute True hands COMPANY_URI to the shell, so the system's default handler
        ' opens it, for example a browser for a web address. Process.Start throws if the target
        ' cannot be opened, and nothing here catches it.
        Dim url As String = MyConfig.GLobalData.COMPANY_URI
        Dim info As New ProcessStartInfo With {
            .FileName = url,
            .UseShellExecute = True
        }

        Process.Start(info)
    End Sub

    Private Sub DashboardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DashboardToolStripMenuItem.Click
        ' Switches pages by hiding this form and showing MainDashboard, the same steps that
        ' gunaBTN2 runs.
        Me.Hide()
        MainDashboard.Show()
    End Sub

    Private Sub Guna2Button3_Click(sender As Object, e As EventArgs) Handles gunaBTN2.Click
        Me.Hide()
        MainDashboard.Show()
    End Sub

    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        ' Opens the same COMPANY_URI as the image button, but through ConstFunctions.launch.
        ConstFunctions.launch(MyConfig.GLobalData.COMPANY_URI)
    End Sub
End Class
