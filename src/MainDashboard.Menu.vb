' Builds the main dashboard window. Its constructor titles the form from MyConfig.GLobalData,
' trims the menu strip by the signed-in user's rank, loads two report tables and stops the app if
' no network is found. Most handlers below map one menu item or button to showing a form through a
' Visual Basic default form instance, so a click reuses the open window instead of making a new
' one. A few handlers instead log out, exit, restart, open a link, or set a value before showing a
' form. The constructor reads rank, uid, company, branch and login time from the global data, so
' login must fill those before the dashboard is created.
Imports System.Net.NetworkInformation
Imports System.Security.Policy
Imports Guna.UI2.WinForms

Imports System.Diagnostics
Partial Public Class MainDashboard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets the Handles clause on Timer1_Tick bind to this timer; its interval is set in
    ''' the constructor and each tick re-runs setENV.
    ''' </summary>
    Private WithEvents Timer1 As New Timer
    ''' <summary>
    ''' InitializeComponent must come first because every later line touches designer-created
    ''' controls such as MainMenu, Label1, logintime and networklbl, which are Nothing until it
    ''' runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        formatDate(Me)
        setENV(MyConfig.GLobalData.APP_API)
        ' 30000 milliseconds is thirty seconds between ticks whenever the timer is enabled.
        Timer1.Interval = 30000
        ' The title is built by plain concatenation; for example APP_NAME "App", company "Co" and
        ' branch "Main" give "App [ Co - Main ]".
        Me.Text = MyConfig.GLobalData.APP_NAME + " [ " + MyConfig.GLobalData.company + " - " + MyConfig.GLobalData.branch + " ]"
        Label1.Text = "DASHBOARD - " + MyConfig.GLobalData.company
        ' Rank checks are exact string matches, case-sensitive under the default Option Compare
        ' Binary, so "employee" or "admin" in another case falls to the Else branch.
        If MyConfig.GLobalData.rank = "Employee" Then
            ' RemoveAt(0) drops whatever top-level item is first at this moment, so it must stay
            ' ahead of the removals by reference; moved later, it would remove a different item.
            MainMenu.Items.RemoveAt(0)
            MainMenu.Items.Remove(MasterToolStripMenuItem)
            MainMenu.Items.Remove(ExecutivesToolStripMenuItem)
            MainMenu.Items.Remove(ApprovalToolStripMenuItem)
            MainMenu.Items.Remove(ModificationsToolStripMenuItem)
            MainMenu.Items.Remove(HRMToolStripMenuItem)
            MainMenu.Items.Remove(SMSToolStripMenuItem)
            ' These items sit inside drop-downs rather than directly in MainMenu.Items, so each is
            ' removed from its Owner strip; Owner is Nothing for an item not on any strip, which
            ' would throw here, so each item must still be where the designer placed it.
            ActiveSoftwareUsersToolStripMenuItem.Owner.Items.Remove(ActiveSoftwareUsersToolStripMenuItem)
            AddNewUserToolStripMenuItem.Owner.Items.Remove(AddNewUserToolStripMenuItem)
            MemberAssociateRankPromotionToolStripMenuItem.Owner.Items.Remove(MemberAssociateRankPromotionToolStripMenuItem)
            IncentiveChartToolStripMenuItem.Owner.Items.Remove(IncentiveChartToolStripMenuItem)
            IncentiveMasterToolStripMenuItem.Owner.Items.Remove(IncentiveMasterToolStripMenuItem)
            DownloadBackupToolStripMenuItem.Owner.Items.Remove(DownloadBackupToolStripMenuItem)
        ElseIf MyConfig.GLobalData.rank = "Admin" Then
            ' Admins keep the whole menu except the top-level SMS entry.
            MainMenu.Items.Remove(SMSToolStripMenuItem)
        Else
            ' Any rank other than Employee or Admin gets an error, an empty menu and the login
            ' form; the constructor does not return here, so the login label, table loads and
            ' network check below still run for that user.
            MessageBox.Show("You do not have any permission!", "Invalid User", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MainMenu.Items.Clear()
            ' Hiding inside the constructor happens before the caller shows the form, so a later
            ' Show on this instance would make it visible again.
            Me.Hide()
            Login.Show()
        End If
        ' logintime is read as stored in the global data; no formatting or parsing happens here.
        logintime.Text = "Login time : " + MyConfig.GLobalData.logintime
        ' Both table loaders run once per dashboard instance; the timer tick does not repeat them.
        getloan_reportsTable()
        getinvestment_txnTable()
        ' The network check comes last, after the menu and tables are already set up.
        If IsNetworkAvailable() Then
            ' The "/" operator divides in floating point and the assignment to Long rounds to the
            ' nearest whole number with ties to even: 104857600 gives 100, 1572864 (1.5) is stored
            ' as 2, and 524288 or less becomes 0 and shows "0 MB/S".
            Dim speed As Long = GetNetworkSpeed() / 1024 / 1024
            networklbl.Text = "Network : Available " & speed.ToString & " MB/S"
        Else
            networklbl.Text = "Network Availibility : Offline"
            ' Application.Exit returns normally instead of throwing, so the constructor still
            ' completes and hands back an instance while the message loops are told to close.
            MessageBox.Show("You are offline! you can not proceed...", "No Internet", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Application.Exit()
        End If
    End Sub
    ''' <summary>
    ''' Each tick reapplies setENV with the current APP_API value, so a change to that setting takes
    ''' effect on the next tick, up to thirty seconds later.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        setENV(MyConfig.GLobalData.APP_API)

    End Sub
    ''' <summary>
    ''' Public so other forms can call it; after the notice the dashboard is hidden and
    ''' Application.Restart closes all forms and starts a new process from the program's entry
    ''' point.
    ''' </summary>
    Public Sub blocked()
        MessageBox.Show("Unfortunatly we can not find your data! Please try again later...", "User Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Hide()
        Application.Restart()
    End Sub
    ''' <summary>
    ''' No Handles clause, so this runs only if attached with AddHandler; it ends the application
    ''' with no prompt, unlike the Exit menu item, which goes through exitConf.
    ''' </summary>
    Private Sub ExtBTN(sender As Object, e As EventArgs)
        Application.[Exit]()
    End Sub

    ''' <summary>
    ''' This button and both logout menu items call the shared logoutFunc, so logout behaviour is
    ''' defined in one place for all three.
    ''' </summary>
    Private Sub Guna2Button2_Click(sender As Object, e As EventArgs) Handles Guna2Button2.Click
        logoutFunc()
    End Sub


    ''' <summary>
    ''' UseShellExecute = True hands the URI to the shell so it opens in the default handler for its
    ''' scheme; without it, newer .NET defaults to False and Process.Start would try to run the
    ''' string as an executable.
    ''' </summary>
    Private Sub Guna2ImageButton1_Click(sender As Object, e As EventArgs) Handles Guna2ImageButton1.Click
        Dim url = MyConfig.GLobalData.COMPANY_URI
        Process.Start(New ProcessStartInfo() With {.FileName = url, .UseShellExecute = True})
    End Sub
    Private Sub LogoutAccountToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogoutAccountToolStripMenuItem.Click
        logoutFunc()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' Exit from the menu goes through the shared exitConf routine, not a direct
        ' Application.Exit call.
        exitConf()
    End Sub

    Private Sub Test2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles Test2ToolStripMenuItem.Click
        ' Unlike most handlers this creates a new CompanyRegister on every click, passing the
        ' signed-in uid to its constructor, so repeated clicks open separate windows.
        Dim disp As New CompanyRegister(MyConfig.GLobalData.uid)
        disp.Show()
    End Sub


    Private Sub CapitalManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CapitalManagementToolStripMenuItem.Click
        ' A default instance is created on first access and created again after the form has been
        ' closed and disposed, so Show here either reopens a fresh form or reuses the window
        ' already open.
        CapitalManagement.Show()
    End Sub


    Private Sub ShareManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShareManagementToolStripMenuItem.Click
        ShareConfiguration.Show()
    End Sub

    Private Sub BankMasterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BankMasterToolStripMenuItem.Click
        BankManagement.Show()
    End Sub

    Private Sub CompanyDirectorRegisterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompanyDirectorRegisterToolStripMenuItem.Click
        DirectorRegister.Show()
    End Sub


    Private Sub CompanyInvestmentDipositToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompanyInvestmentDipositToolStripMenuItem.Click
        CompanyInvestmentDiposit.Show()
    End Sub

    Private Sub CompanyInvestmentWithdrawlToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompanyInvestmentWithdrawlToolStripMenuItem.Click
        CompanyInvestmentWithdrawl.Show()
    End Sub

    Private Sub BranchMasterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BranchMasterToolStripMenuItem.Click
        BranchMaster.Show()
    End Sub

    Private Sub MemberEntryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberEntryToolStripMenuItem.Click
        ' MemberEntry is reached only through this item; MemberSearch, by contrast, backs many
        ' items below.
        MemberEntry.Show()
    End Sub

    Private Sub MemberDocumentsApprovalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberDocumentsApprovalToolStripMenuItem.Click
        ' Document approval shares MemberSearch with member search, member data, joining report,
        ' loans data, print, downline and associate-chain items, so changing that form affects
        ' every one of them.
        MemberSearch.Show()
    End Sub

    Private Sub EmployeeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeToolStripMenuItem.Click
        ' The form shown follows the handler, not the item name: this Employee item opens
        ' MemberJoiningReport, while the MemberJoiningReport item opens MemberSearch.
        MemberJoiningReport.Show()
    End Sub

    Private Sub MemberEntryValidationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberEntryValidationToolStripMenuItem.Click
        MemberAddValidation.Show()
    End Sub

    Private Sub MemberSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberSearchToolStripMenuItem.Click
        MemberSearch.Show()
    End Sub

    Private Sub MemberClosureToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberClosureToolStripMenuItem.Click
        MemberClosure.Show()
    End Sub

    Private Sub SavingsAccountApprovalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SavingsAccountApprovalToolStripMenuItem.Click
        ' BankAccountSearch serves savings approval, account search, passbook, cheque, cash book
        ' and employee data items alike.
        BankAccountSearch.Show()
    End Sub


    Private Sub InternalMessagesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InternalMessagesToolStripMenuItem.Click
        InternalMessages.Show()

    End Sub

    Private Sub ManageUsersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManageUsersToolStripMenuItem.Click
        ManageUsers.Show()
    End Sub

    Private Sub MemberJoiningReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberJoiningReportToolStripMenuItem.Click
        MemberSearch.Show()
    End Sub

    Private Sub StateMasterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StateMasterToolStripMenuItem.Click
        StateMaster.Show()
    End Sub

    Private Sub BankMasterToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles BankMasterToolStripMenuItem1.Click
        ' The second bank master item mirrors the first; both show the same BankManagement
        ' instance.
        BankManagement.Show()
    End Sub

    ''' <summary>
    ''' No Handles clause; RankMaster is opened by the wired ToolStripMenuItem4 handler further
    ''' down.
    ''' </summary>
    Private Sub RankMasterToolStripMenuItem_Click(sender As Object, e As EventArgs)
        RankMaster.Show()
    End Sub

    Private Sub MemberDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberDataToolStripMenuItem.Click
        MemberSearch.Show()
    End Sub

    Private Sub SendSMSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendSMSToolStripMenuItem.Click
        ' Send SMS and sent SMS logs both open InternalMessages, the same form as the internal
        ' messages item.
        InternalMessages.Show()
    End Sub

    Private Sub SentSMSLogsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SentSMSLogsToolStripMenuItem.Click
        InternalMessages.Show()
    End Sub

    Private Sub AccountOpeningEntryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountOpeningEntryToolStripMenuItem.Click
        BankAccountOpening.Show()
    End Sub

    Private Sub AccountSearchToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountSearchToolStripMenuItem.Click
        BankAccountSearch.Show()
    End Sub

    Private Sub AccountTransactionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountTransactionToolStripMenuItem.Click
        BankAccountTransactionEntry.Show()
    End Sub

    ''' <summary>
    ''' No Handles clause; the wired Edit Profile item is EditProfileToolStripMenuItem_Click_1,
    ''' which only shows a coming-soon alert.
    ''' </summary>
    Private Sub EditProfileToolStripMenuItem_Click(sender As Object, e As EventArgs)
        EditProfile.Show()
        ChangePassword.Hide()
    End Sub

    Private Sub ChangePasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePasswordToolStripMenuItem.Click
        ' Touching EditProfile creates its default instance if none exists, even though it is only
        ' hidden here.
        EditProfile.Hide()
        ' The uid goes into ChangeSelfPassword.id before Show so the value is already set when the
        ' form first loads and displays.
        ChangeSelfPassword.id = MyConfig.GLobalData.uid
        ChangeSelfPassword.Show()
    End Sub

    Private Sub LogoutAccountToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LogoutAccountToolStripMenuItem1.Click
        logoutFunc()
    End Sub
    Private Sub AccountPassbookPrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountPassbookPrintToolStripMenuItem.Click
        BankAccountSearch.Show()
    End Sub

    Private Sub SavingsAccountTransactionApprovalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SavingsAccountTransactionApprovalToolStripMenuItem.Click
        BankAccountTransactionApproval.Show()
    End Sub

    Private Sub LoanApprovalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LoanApprovalToolStripMenuItem1.Click
        ' LoanSearch is shared by loan approval, admin data and loan report items.
        LoanSearch.Show()
    End Sub

    Private Sub EmployeeDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeDataToolStripMenuItem.Click
        BankAccountSearch.Show()
    End Sub

    ''' <summary>
    ''' No Handles clause, so nothing here opens BankAccountTransactionApproval unless the handler
    ''' is attached elsewhere; the wired path is the savings transaction approval item.
    ''' </summary>
    Private Sub SalaryDataToolStripMenuItem_Click(sender As Object, e As EventArgs)
        BankAccountTransactionApproval.Show()
    End Sub

    Private Sub AdminDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdminDataToolStripMenuItem.Click
        LoanSearch.Show()
    End Sub

    Private Sub LoanApprovalModifyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoanApprovalModifyToolStripMenuItem.Click
        ' LoanApproval backs approval-modify, EMI payment, branch-wise loan search and
        ' disbursement items.
        LoanApproval.Show()
    End Sub

    Private Sub AddExecutiveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddExecutiveToolStripMenuItem.Click
        ExecutiveAdd.Show()
    End Sub

    Private Sub ActiveExecutivesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActiveExecutivesToolStripMenuItem.Click
        ' Active executives and search executives both open ExecutiveList.
        ExecutiveList.Show()
    End Sub

    Private Sub SearchExecitivesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SearchExecitivesToolStripMenuItem.Click
        ExecutiveList.Show()
    End Sub

    Private Sub AddExecutiveBalanceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddExecutiveBalanceToolStripMenuItem.Click
        ' Executive balance uses the same BankAccountTransactionEntry as bank deposit and
        ' withdrawal entries; that form is not told which item opened it.
        BankAccountTransactionEntry.Show()
    End Sub

    Private Sub AddNewPolicyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewPolicyToolStripMenuItem.Click
        PolicyEntry.Show()
    End Sub

    Private Sub ManagePolicyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManagePolicyToolStripMenuItem.Click
        PolicyList.Show()
    End Sub

    ''' <summary>
    ''' No Handles clause; the wired paths to PolicyList are manage policy and policy renewal.
    ''' </summary>
    Private Sub PolicyScheamListToolStripMenuItem_Click(sender As Object, e As EventArgs)
        PolicyList.Show()
    End Sub

    Private Sub PaymentApprovalToolStripMenuItem_Click(sender As Object, e As EventArgs)
        BankAccountTransactionApproval.Show()
    End Sub

    Private Sub MemberAssociateRankPromotionToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberAssociateRankPromotionToolStripMenuItem.Click
        ' This item is removed for Employee rank and every other non-Admin rank loses the whole
        ' menu, so this handler runs only for Admin users.
        ExecutiveList.Show()
    End Sub

    Private Sub ActiveInactiveMemberAssociateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' No Handles clause; ManageUsers is opened by the wired manage users item.
        ManageUsers.Show()
    End Sub

    Private Sub MemberAssociateTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberAssociateTransferToolStripMenuItem.Click
        MemberTransfer.Show()
    End Sub

    Private Sub ActiveExecutiveListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActiveExecutiveListToolStripMenuItem.Click
        ExecutiveActiveList.Show()
    End Sub

    Private Sub InterestMasterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InterestMasterToolStripMenuItem.Click
        InterestMaster.Show()
    End Sub

    Private Sub NewApplicationToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' No Handles clause; LoanMaster is opened by the wired loan master item.
        LoanMaster.Show()
    End Sub

    Private Sub LoanMasterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoanMasterToolStripMenuItem.Click
        LoanMaster.Show()
    End Sub

    Private Sub SingleLoanEntryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SingleLoanEntryToolStripMenuItem.Click
        LoanEntry.Show()
    End Sub

    Private Sub LoanEMIPaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoanEMIPaymentToolStripMenuItem.Click
        LoanApproval.Show()
    End Sub


    Private Sub LoanSearchMemberBranchWiseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoanSearchMemberBranchWiseToolStripMenuItem.Click
        LoanApproval.Show()
    End Sub

    Private Sub LoanAccountLedgerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoanAccountLedgerToolStripMenuItem.Click
        LoanAccountLedger.Show()
    End Sub

    Private Sub APIStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles APIStatusToolStripMenuItem.Click
        APIStatus.Show()
    End Sub

    Private Sub CheckUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckUpdateToolStripMenuItem.Click
        ' Application.Restart closes every form and starts a new process with the same
        ' command-line arguments; nothing else happens in this handler.
        Application.Restart()
    End Sub

    Private Sub DownloadBackupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadBackupToolStripMenuItem.Click
        ' Removed for Employee rank in the constructor, so only Admin users reach this handler.
        BackupDownload.Show()
    End Sub

    Private Sub EditProfileToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles EditProfileToolStripMenuItem.Click
        ' The wired Edit Profile item shows the same text as title and message.
        alert("Coming soon", "Coming soon")
    End Sub

    Private Sub AboutUsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutUsToolStripMenuItem.Click
        ' About us and help and support share help().
        help()
    End Sub

    Private Sub HelpAndSupportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpAndSupportToolStripMenuItem.Click
        help()
    End Sub

    Private Sub SoftwareStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SoftwareStatusToolStripMenuItem.Click
        ' Software status and API status open the same APIStatus form.
        APIStatus.Show()
    End Sub

    Private Sub AddEmployeeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddEmployeeToolStripMenuItem.Click
        ' Employee items reuse the executive forms: add opens ExecutiveAdd, list opens
        ' ExecutiveActiveList and transactions opens ExecutiveTransactions.
        ExecutiveAdd.Show()
    End Sub

    Private Sub EmployeeListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeListToolStripMenuItem.Click
        ExecutiveActiveList.Show()
    End Sub

    Private Sub EmployeeTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EmployeeTransactionsToolStripMenuItem.Click
        ExecutiveTransactions.Show()
    End Sub


    Private Sub CashBookBankBookToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CashBookBankBookToolStripMenuItem.Click
        BankAccountSearch.Show()
    End Sub

    Private Sub JoiningAcknowledgementPrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JoiningAcknowledgementPrintToolStripMenuItem.Click
        MemberSearch.Show()
    End Sub

    Private Sub IDcardPrintToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles IDcardPrintToolStripMenuItem1.Click
        MemberSearch.Show()
    End Sub

    Private Sub AllKindsOfMoneyReceiptPrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllKindsOfMoneyReceiptPrintToolStripMenuItem.Click
        ' AccountTransactions backs receipt print, savings report, payment report, bank and
        ' account ledgers and executive incentives.
        AccountTransactions.Show()
    End Sub

    Private Sub ChequePrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChequePrintToolStripMenuItem.Click
        BankAccountSearch.Show()
    End Sub

    Private Sub PassbookPrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PassbookPrintToolStripMenuItem.Click
        BankAccountSearch.Show()
    End Sub

    Private Sub SavingsAccountReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SavingsAccountReportToolStripMenuItem.Click
        AccountTransactions.Show()
    End Sub

    Private Sub LoanReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoanReportToolStripMenuItem.Click
        LoanSearch.Show()
    End Sub

    Private Sub PaymentReportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaymentReportToolStripMenuItem.Click
        AccountTransactions.Show()
    End Sub

    Private Sub BankDepositEntryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BankDepositEntryToolStripMenuItem.Click
        ' Deposit and withdrawal entries open the same BankAccountTransactionEntry instance, so
        ' whatever was typed in that open window stays when the other item is clicked.
        BankAccountTransactionEntry.Show()
    End Sub

    Private Sub BankWithdrawalEntryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BankWithdrawalEntryToolStripMenuItem.Click
        BankAccountTransactionEntry.Show()
    End Sub

    Private Sub BankAccountLedgerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BankAccountLedgerToolStripMenuItem.Click
        AccountTransactions.Show()
    End Sub


    Private Sub AccountLedgerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountLedgerToolStripMenuItem.Click
        AccountTransactions.Show()
    End Sub


    Private Sub LoansDataToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoansDataToolStripMenuItem.Click
        MemberSearch.Show()
    End Sub

    Private Sub ExecutiveIncentivesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExecutiveIncentivesToolStripMenuItem.Click
        AccountTransactions.Show()
    End Sub

    Private Sub PolicyRenewalToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PolicyRenewalToolStripMenuItem1.Click
        PolicyList.Show()
    End Sub

    Private Sub PolicyRenewalTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PolicyRenewalTransactionsToolStripMenuItem.Click
        PolicyRenewalTransactions.Show()
    End Sub

    ''' <summary>
    ''' No Handles clause; ExecutiveTransactions is opened by the wired employee transactions item.
    ''' </summary>
    Private Sub EmployeeLedgerReportToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ExecutiveTransactions.Show()
    End Sub

    Private Sub IncentiveChartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IncentiveChartToolStripMenuItem.Click
        ' Incentive chart and incentive master both show IncentiveChart, and both items are
        ' removed for Employee rank.
        IncentiveChart.Show()
    End Sub

    Private Sub ActiveEmployeeAppToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActiveEmployeeAppToolStripMenuItem.Click
        ApplicationActiveUsers.Show()
    End Sub

    Private Sub GroupLoanEntryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GroupLoanEntryToolStripMenuItem.Click
        GroupLoanEntry.Show()
    End Sub

    Private Sub AccountToAccountTransferToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountToAccountTransferToolStripMenuItem.Click
        AccountToAccountTransfer.Show()
    End Sub

    Private Sub AssociateChainToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AssociateChainToolStripMenuItem.Click
        MemberSearch.Show()
    End Sub

    Private Sub MemberAssociateDownLineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MemberAssociateDownLineToolStripMenuItem.Click
        MemberSearch.Show()
    End Sub

    Private Sub MaturityMasterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaturityMasterToolStripMenuItem.Click
        MaturityList.Show()
    End Sub

    Private Sub DeactivatedEmployeeListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeactivatedEmployeeListToolStripMenuItem.Click
        ApplicationDeactiveUsers.Show()
    End Sub

    Private Sub AutoInterestPaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AutoInterestPaymentToolStripMenuItem.Click
        AccountAutoInterest.Show()
    End Sub

    ''' <summary>
    ''' No Handles clause; GroupLoanMaster is opened by GroupLoanMasterToolStripMenuItem1 below.
    ''' </summary>
    Private Sub GroupLoanMasterToolStripMenuItem_Click(sender As Object, e As EventArgs)
        GroupLoanMaster.Show()
    End Sub

    Private Sub GroupLoanMemberAddToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GroupLoanMemberAddToolStripMenuItem.Click
        GroupLoanMemberAdd.Show()
    End Sub

    Private Sub GroupLoanListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GroupLoanListToolStripMenuItem.Click
        ' GroupLoanList is shared by the list, group, disbursement and EMI payment items.
        GroupLoanList.Show()
    End Sub

    Private Sub GroupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GroupToolStripMenuItem.Click
        GroupLoanList.Show()
    End Sub

    Private Sub LoanDisbursementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoanDisbursementToolStripMenuItem.Click
        LoanApproval.Show()
    End Sub

    Private Sub GroupLoanDisbursementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GroupLoanDisbursementToolStripMenuItem.Click
        GroupLoanList.Show()
    End Sub

    Private Sub GroupLoanEMIPaymentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GroupLoanEMIPaymentToolStripMenuItem.Click
        GroupLoanList.Show()
    End Sub

    Private Sub IncentiveMasterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IncentiveMasterToolStripMenuItem.Click
        IncentiveChart.Show()
    End Sub

    Private Sub GroupLoanMasterToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles GroupLoanMasterToolStripMenuItem1.Click
        GroupLoanMaster.Show()
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        ' The wired path to RankMaster.
        RankMaster.Show()
    End Sub

    Private Sub ActiveSoftwareUsersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ActiveSoftwareUsersToolStripMenuItem.Click
        ' Active software users and add new user both open SoftwareUsers, and both items are
        ' removed for Employee rank.
        SoftwareUsers.Show()
    End Sub

    Private Sub AddNewUserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddNewUserToolStripMenuItem.Click
        SoftwareUsers.Show()
    End Sub

    Private Sub ExecutiveDownlineToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExecutiveDownlineToolStripMenuItem.Click
        MemberSearch.Show()
    End Sub

    Private Sub ManageSlidersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ManageSlidersToolStripMenuItem.Click
        ' The URL is APP_PDF_API with a fixed query string appended after "?", so APP_PDF_API must
        ' not already carry its own query part or the result would hold two question marks.
        launch(MyConfig.GLobalData.APP_PDF_API + "?table=sliders&cid=2&type=SLIDER&value=&print=SLIDERS")
    End Sub

    Partial Public Class UserRequiredData
        Public Property name As String
        Public Property id As String
        Public Property status As String
        Public Property login As String
        Public Property share_price As String
    End Class

End Class
