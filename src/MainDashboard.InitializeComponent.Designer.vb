Partial Public Class MainDashboard
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim CustomizableEdges1 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges2 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges3 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges4 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges5 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges6 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges7 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges8 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainDashboard))
        Dim CustomizableEdges9 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges10 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges11 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges12 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges13 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges14 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges15 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges16 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges17 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges18 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges19 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges20 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges21 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges22 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges23 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges24 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges25 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Test2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CapitalManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShareManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyInvestmentDipositToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyInvestmentWithdrawlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberClosureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavingsAccountTransactionApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterestMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberAssociateTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyDirectorRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ManageUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberEntryValidationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternalMessagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogoutAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BranchMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StateMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankMasterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.MaturityMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupLoanMasterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncentiveMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberJoiningReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AssociateChainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MemberAssociateDownLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberAssociateRankPromotionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExecutivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddExecutiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiveExecutivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiveExecutiveListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddExecutiveBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchExecitivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExecutiveDownlineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExecutiveBusinessReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountOpeningEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountTransactionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoInterestPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountToAccountTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.AccountSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.AccountPassbookPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewPolicyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManagePolicyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PolicyRenewalToolStripMenuItem = New System.Windows.Forms.ToolStripSeparator()
        Me.PolicyRenewalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PolicyRenewalTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleLoanEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupLoanEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupLoanListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupLoanMemberAddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.GroupLoanDisbursementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupLoanEMIPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoanDisbursementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanEMIPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoanSearchMemberBranchWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanAccountLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberDocumentsApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.SavingsAccountApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoanApprovalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoansDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.EmployeeDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanApprovalModifyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashBookBankBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankDepositEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankWithdrawalEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankAccountLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncentiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncentiveChartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExecutiveIncentivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JoiningAcknowledgementPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IDcardPrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PassbookPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChequePrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusinessReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssociateSelfAndTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssociateTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavingsAccountReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HRMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageEmloyeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddEmployeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationControllerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiveEmployeeAppToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeactivatedEmployeeListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.APKManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManageSlidersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SendSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SentSMSLogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.AutoSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IndividualSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotificationSMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddNewUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiveSoftwareUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogoutAccountToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.APIStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutUsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpAndSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Guna2CustomGradientPanel2 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2ShadowPanel13 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.available_share = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ShadowPanel12 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.Guna2HtmlLabel2 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.share_price = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ShadowPanel5 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.branch = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ShadowPanel4 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.staff = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ShadowPanel3 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.group_loan = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ShadowPanel2 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.single_loan = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ShadowPanel1 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.Guna2HtmlLabel6 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.members = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel3 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.useridLBL = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.logintime = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2ImageButton1 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.networklbl = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2CustomGradientPanel5 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.Guna2ShadowPanel8 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.businessReport = New System.Windows.Forms.DataGridView()
        Me.Guna2CustomGradientPanel7 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Guna2ShadowPanel7 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Guna2CustomGradientPanel6 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Guna2ShadowPanel6 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.gv1 = New System.Windows.Forms.DataGridView()
        Me.Guna2CustomGradientPanel9 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataGridView4 = New System.Windows.Forms.DataGridView()
        Me.Guna2ShadowPanel11 = New Guna.UI2.WinForms.Guna2ShadowPanel()
        Me.bank_details = New System.Windows.Forms.DataGridView()
        Me.Guna2CustomGradientPanel11 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Guna2CustomGradientPanel10 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.loanReport = New System.Windows.Forms.DataGridView()
        Me.Guna2CustomGradientPanel8 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.MainMenu.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel2.SuspendLayout()
        Me.Guna2ShadowPanel13.SuspendLayout()
        Me.Guna2ShadowPanel12.SuspendLayout()
        Me.Guna2ShadowPanel5.SuspendLayout()
        Me.Guna2ShadowPanel4.SuspendLayout()
        Me.Guna2ShadowPanel3.SuspendLayout()
        Me.Guna2ShadowPanel2.SuspendLayout()
        Me.Guna2ShadowPanel1.SuspendLayout()
        Me.Guna2CustomGradientPanel3.SuspendLayout()
        Me.Guna2Panel1.SuspendLayout()
        Me.Guna2ShadowPanel8.SuspendLayout()
        CType(Me.businessReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel7.SuspendLayout()
        Me.Guna2ShadowPanel7.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel6.SuspendLayout()
        Me.Guna2ShadowPanel6.SuspendLayout()
        CType(Me.gv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel9.SuspendLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2ShadowPanel11.SuspendLayout()
        CType(Me.bank_details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel11.SuspendLayout()
        Me.Guna2CustomGradientPanel10.SuspendLayout()
        CType(Me.loanReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2CustomGradientPanel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestToolStripMenuItem, Me.MasterToolStripMenuItem, Me.MemberToolStripMenuItem, Me.ExecutivesToolStripMenuItem, Me.BankingToolStripMenuItem, Me.ToolStripMenuItem1, Me.LoansToolStripMenuItem, Me.ApprovalToolStripMenuItem, Me.ModificationsToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.IncentiveToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.HRMToolStripMenuItem, Me.SMSToolStripMenuItem, Me.MoreToolStripMenuItem, Me.SoftwareToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.MainMenu.Size = New System.Drawing.Size(1351, 24)
        Me.MainMenu.TabIndex = 1
        Me.MainMenu.Text = "MenuStrip2"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Test2ToolStripMenuItem, Me.CapitalManagementToolStripMenuItem, Me.ShareManagementToolStripMenuItem, Me.BankMasterToolStripMenuItem, Me.CompanyDirectorRegisterToolStripMenuItem, Me.CompanyInvestmentDipositToolStripMenuItem, Me.CompanyInvestmentWithdrawlToolStripMenuItem, Me.ToolStripSeparator4, Me.ManageUsersToolStripMenuItem, Me.MemberEntryValidationToolStripMenuItem, Me.InternalMessagesToolStripMenuItem, Me.ToolStripSeparator3, Me.LogoutAccountToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.TestToolStripMenuItem.Text = "Admin"
        '
        'Test2ToolStripMenuItem
        '
        Me.Test2ToolStripMenuItem.Name = "Test2ToolStripMenuItem"
        Me.Test2ToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.Test2ToolStripMenuItem.Text = "Company Register"
        '
        'CapitalManagementToolStripMenuItem
        '
        Me.CapitalManagementToolStripMenuItem.Name = "CapitalManagementToolStripMenuItem"
        Me.CapitalManagementToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.CapitalManagementToolStripMenuItem.Text = "Capital Management"
        '
        'ShareManagementToolStripMenuItem
        '
        Me.ShareManagementToolStripMenuItem.Name = "ShareManagementToolStripMenuItem"
        Me.ShareManagementToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ShareManagementToolStripMenuItem.Text = "Share Management"
        '
        'BankMasterToolStripMenuItem
        '
        Me.BankMasterToolStripMenuItem.Name = "BankMasterToolStripMenuItem"
        Me.BankMasterToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.BankMasterToolStripMenuItem.Text = "Bank Master"
        '
        'CompanyDirectorRegisterToolStripMenuItem
        '
        Me.CompanyDirectorRegisterToolStripMenuItem.Name = "CompanyDirectorRegisterToolStripMenuItem"
        Me.CompanyDirectorRegisterToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.CompanyDirectorRegisterToolStripMenuItem.Text = "Company Director Register"
        '
        'CompanyInvestmentDipositToolStripMenuItem
        '
        Me.CompanyInvestmentDipositToolStripMenuItem.Name = "CompanyInvestmentDipositToolStripMenuItem"
        Me.CompanyInvestmentDipositToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.CompanyInvestmentDipositToolStripMenuItem.Text = "Company Investment Deposit"
        '
        'CompanyInvestmentWithdrawlToolStripMenuItem
        '
        Me.CompanyInvestmentWithdrawlToolStripMenuItem.Name = "CompanyInvestmentWithdrawlToolStripMenuItem"
        Me.CompanyInvestmentWithdrawlToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.CompanyInvestmentWithdrawlToolStripMenuItem.Text = "Company Investment Withdrawal"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(223, 6)
        '
        'ManageUsersToolStripMenuItem
        '
        Me.ManageUsersToolStripMenuItem.Name = "ManageUsersToolStripMenuItem"
        Me.ManageUsersToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ManageUsersToolStripMenuItem.Text = "Manage Users"
        '
        'MemberEntryValidationToolStripMenuItem
        '
        Me.MemberEntryValidationToolStripMenuItem.Name = "MemberEntryValidationToolStripMenuItem"
        Me.MemberEntryValidationToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.MemberEntryValidationToolStripMenuItem.Text = "Member Entry Validation"
        '
        'InternalMessagesToolStripMenuItem
        '
        Me.InternalMessagesToolStripMenuItem.Name = "InternalMessagesToolStripMenuItem"
        Me.InternalMessagesToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.InternalMessagesToolStripMenuItem.Text = "Internal Messages"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(223, 6)
        '
        'LogoutAccountToolStripMenuItem
        '
        Me.LogoutAccountToolStripMenuItem.Name = "LogoutAccountToolStripMenuItem"
        Me.LogoutAccountToolStripMenuItem.ShortcutKeyDisplayString = ""
        Me.LogoutAccountToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LogoutAccountToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.LogoutAccountToolStripMenuItem.Text = "Logout Account &"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ExitToolStripMenuItem.Tag = ""
        Me.ExitToolStripMenuItem.Text = "Exit &"
        '
        'MasterToolStripMenuItem
        '
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BranchMasterToolStripMenuItem, Me.StateMasterToolStripMenuItem, Me.BankMasterToolStripMenuItem1, Me.ToolStripSeparator8, Me.MaturityMasterToolStripMenuItem, Me.LoanMasterToolStripMenuItem, Me.GroupLoanMasterToolStripMenuItem1, Me.ToolStripSeparator9, Me.ToolStripMenuItem4, Me.IncentiveMasterToolStripMenuItem, Me.InterestMasterToolStripMenuItem})
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.MasterToolStripMenuItem.Text = "Master"
        '
        'BranchMasterToolStripMenuItem
        '
        Me.BranchMasterToolStripMenuItem.Name = "BranchMasterToolStripMenuItem"
        Me.BranchMasterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.BranchMasterToolStripMenuItem.Text = "Branch Master"
        '
        'StateMasterToolStripMenuItem
        '
        Me.StateMasterToolStripMenuItem.Name = "StateMasterToolStripMenuItem"
        Me.StateMasterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.StateMasterToolStripMenuItem.Text = "State Master"
        '
        'BankMasterToolStripMenuItem1
        '
        Me.BankMasterToolStripMenuItem1.Name = "BankMasterToolStripMenuItem1"
        Me.BankMasterToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.BankMasterToolStripMenuItem1.Text = "Bank Master"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(172, 6)
        '
        'MaturityMasterToolStripMenuItem
        '
        Me.MaturityMasterToolStripMenuItem.Name = "MaturityMasterToolStripMenuItem"
        Me.MaturityMasterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.MaturityMasterToolStripMenuItem.Text = "Maturity Master"
        '
        'LoanMasterToolStripMenuItem
        '
        Me.LoanMasterToolStripMenuItem.Name = "LoanMasterToolStripMenuItem"
        Me.LoanMasterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.LoanMasterToolStripMenuItem.Text = "Single Loan Master"
        '
        'GroupLoanMasterToolStripMenuItem1
        '
        Me.GroupLoanMasterToolStripMenuItem1.Name = "GroupLoanMasterToolStripMenuItem1"
        Me.GroupLoanMasterToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.GroupLoanMasterToolStripMenuItem1.Text = "Group Loan Master"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(172, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(175, 22)
        Me.ToolStripMenuItem4.Text = "Rank Master"
        '
        'IncentiveMasterToolStripMenuItem
        '
        Me.IncentiveMasterToolStripMenuItem.Name = "IncentiveMasterToolStripMenuItem"
        Me.IncentiveMasterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.IncentiveMasterToolStripMenuItem.Text = "Incentive Master"
        '
        'InterestMasterToolStripMenuItem
        '
        Me.InterestMasterToolStripMenuItem.Name = "InterestMasterToolStripMenuItem"
        Me.InterestMasterToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.InterestMasterToolStripMenuItem.Text = "Interest Master"
        '
        'MemberToolStripMenuItem
        '
        Me.MemberToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MemberEntryToolStripMenuItem, Me.MemberSearchToolStripMenuItem, Me.MemberJoiningReportToolStripMenuItem, Me.ToolStripSeparator6, Me.AssociateChainToolStripMenuItem, Me.ToolStripSeparator7, Me.MemberAssociateDownLineToolStripMenuItem, Me.MemberAssociateTransferToolStripMenuItem, Me.MemberAssociateRankPromotionToolStripMenuItem, Me.MemberClosureToolStripMenuItem})
        Me.MemberToolStripMenuItem.Name = "MemberToolStripMenuItem"
        Me.MemberToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.MemberToolStripMenuItem.Text = "Member"
        '
        'MemberEntryToolStripMenuItem
        '
        Me.MemberEntryToolStripMenuItem.Name = "MemberEntryToolStripMenuItem"
        Me.MemberEntryToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.MemberEntryToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MemberEntryToolStripMenuItem.Text = "Member Entry &"
        '
        'MemberSearchToolStripMenuItem
        '
        Me.MemberSearchToolStripMenuItem.Name = "MemberSearchToolStripMenuItem"
        Me.MemberSearchToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.MemberSearchToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MemberSearchToolStripMenuItem.Text = "Member Search"
        '
        'MemberJoiningReportToolStripMenuItem
        '
        Me.MemberJoiningReportToolStripMenuItem.Name = "MemberJoiningReportToolStripMenuItem"
        Me.MemberJoiningReportToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MemberJoiningReportToolStripMenuItem.Text = "Member Joining Report"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(205, 6)
        '
        'AssociateChainToolStripMenuItem
        '
        Me.AssociateChainToolStripMenuItem.Name = "AssociateChainToolStripMenuItem"
        Me.AssociateChainToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AssociateChainToolStripMenuItem.Text = "Associate Chain"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(205, 6)
        '
        'MemberAssociateDownLineToolStripMenuItem
        '
        Me.MemberAssociateDownLineToolStripMenuItem.Name = "MemberAssociateDownLineToolStripMenuItem"
        Me.MemberAssociateDownLineToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MemberAssociateDownLineToolStripMenuItem.Text = "Member Down line"
        '
        'MemberAssociateTransferToolStripMenuItem
        '
        Me.MemberAssociateTransferToolStripMenuItem.Name = "MemberAssociateTransferToolStripMenuItem"
        Me.MemberAssociateTransferToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MemberAssociateTransferToolStripMenuItem.Text = "Member / Associate Transfer"
        '
        'MemberAssociateRankPromotionToolStripMenuItem
        '
        Me.MemberAssociateRankPromotionToolStripMenuItem.Name = "MemberAssociateRankPromotionToolStripMenuItem"
        Me.MemberAssociateRankPromotionToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MemberAssociateRankPromotionToolStripMenuItem.Text = "Member Rank Promotion"
        '
        'MemberClosureToolStripMenuItem
        '
        Me.MemberClosureToolStripMenuItem.Name = "MemberClosureToolStripMenuItem"
        Me.MemberClosureToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.MemberClosureToolStripMenuItem.Text = "Member Closure"
        '
        'ExecutivesToolStripMenuItem
        '
        Me.ExecutivesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddExecutiveToolStripMenuItem, Me.ActiveExecutivesToolStripMenuItem, Me.ActiveExecutiveListToolStripMenuItem, Me.ToolStripSeparator22, Me.AddExecutiveBalanceToolStripMenuItem, Me.SearchExecitivesToolStripMenuItem, Me.ExecutiveDownlineToolStripMenuItem, Me.ExecutiveBusinessReportToolStripMenuItem})
        Me.ExecutivesToolStripMenuItem.Name = "ExecutivesToolStripMenuItem"
        Me.ExecutivesToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.ExecutivesToolStripMenuItem.Text = "Executives"
        '
        'AddExecutiveToolStripMenuItem
        '
        Me.AddExecutiveToolStripMenuItem.Name = "AddExecutiveToolStripMenuItem"
        Me.AddExecutiveToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.AddExecutiveToolStripMenuItem.Text = "Add Executive"
        '
        'ActiveExecutivesToolStripMenuItem
        '
        Me.ActiveExecutivesToolStripMenuItem.Name = "ActiveExecutivesToolStripMenuItem"
        Me.ActiveExecutivesToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ActiveExecutivesToolStripMenuItem.Text = "Member To Executive"
        '
        'ActiveExecutiveListToolStripMenuItem
        '
        Me.ActiveExecutiveListToolStripMenuItem.Name = "ActiveExecutiveListToolStripMenuItem"
        Me.ActiveExecutiveListToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ActiveExecutiveListToolStripMenuItem.Text = "Active Executive List"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(229, 6)
        '
        'AddExecutiveBalanceToolStripMenuItem
        '
        Me.AddExecutiveBalanceToolStripMenuItem.Name = "AddExecutiveBalanceToolStripMenuItem"
        Me.AddExecutiveBalanceToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.AddExecutiveBalanceToolStripMenuItem.Text = "Add Executive Balance"
        '
        'SearchExecitivesToolStripMenuItem
        '
        Me.SearchExecitivesToolStripMenuItem.Name = "SearchExecitivesToolStripMenuItem"
        Me.SearchExecitivesToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.SearchExecitivesToolStripMenuItem.Text = "Search Executives By Ex. Code"
        '
        'ExecutiveDownlineToolStripMenuItem
        '
        Me.ExecutiveDownlineToolStripMenuItem.Name = "ExecutiveDownlineToolStripMenuItem"
        Me.ExecutiveDownlineToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ExecutiveDownlineToolStripMenuItem.Text = "Executive Downline"
        '
        'ExecutiveBusinessReportToolStripMenuItem
        '
        Me.ExecutiveBusinessReportToolStripMenuItem.Name = "ExecutiveBusinessReportToolStripMenuItem"
        Me.ExecutiveBusinessReportToolStripMenuItem.Size = New System.Drawing.Size(232, 22)
        Me.ExecutiveBusinessReportToolStripMenuItem.Text = "Executive Business Report"
        '
        'BankingToolStripMenuItem
        '
        Me.BankingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountOpeningEntryToolStripMenuItem, Me.AccountTransactionToolStripMenuItem, Me.AutoInterestPaymentToolStripMenuItem, Me.AccountToAccountTransferToolStripMenuItem, Me.ToolStripSeparator13, Me.AccountSearchToolStripMenuItem, Me.AccountLedgerToolStripMenuItem, Me.ToolStripSeparator12, Me.AccountPassbookPrintToolStripMenuItem})
        Me.BankingToolStripMenuItem.Name = "BankingToolStripMenuItem"
        Me.BankingToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.BankingToolStripMenuItem.Text = "Banking"
        '
        'AccountOpeningEntryToolStripMenuItem
        '
        Me.AccountOpeningEntryToolStripMenuItem.Name = "AccountOpeningEntryToolStripMenuItem"
        Me.AccountOpeningEntryToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.AccountOpeningEntryToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountOpeningEntryToolStripMenuItem.Text = "Account Opening Entry"
        '
        'AccountTransactionToolStripMenuItem
        '
        Me.AccountTransactionToolStripMenuItem.Name = "AccountTransactionToolStripMenuItem"
        Me.AccountTransactionToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountTransactionToolStripMenuItem.Text = "Account New Transaction"
        '
        'AutoInterestPaymentToolStripMenuItem
        '
        Me.AutoInterestPaymentToolStripMenuItem.Name = "AutoInterestPaymentToolStripMenuItem"
        Me.AutoInterestPaymentToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AutoInterestPaymentToolStripMenuItem.Text = "Auto Interest Payment"
        '
        'AccountToAccountTransferToolStripMenuItem
        '
        Me.AccountToAccountTransferToolStripMenuItem.Name = "AccountToAccountTransferToolStripMenuItem"
        Me.AccountToAccountTransferToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountToAccountTransferToolStripMenuItem.Text = "Account to Account Transfer"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(238, 6)
        '
        'AccountSearchToolStripMenuItem
        '
        Me.AccountSearchToolStripMenuItem.Name = "AccountSearchToolStripMenuItem"
        Me.AccountSearchToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountSearchToolStripMenuItem.Text = "Account Search"
        '
        'AccountLedgerToolStripMenuItem
        '
        Me.AccountLedgerToolStripMenuItem.Name = "AccountLedgerToolStripMenuItem"
        Me.AccountLedgerToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountLedgerToolStripMenuItem.Text = "Account Ledger"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(238, 6)
        '
        'AccountPassbookPrintToolStripMenuItem
        '
        Me.AccountPassbookPrintToolStripMenuItem.Name = "AccountPassbookPrintToolStripMenuItem"
        Me.AccountPassbookPrintToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountPassbookPrintToolStripMenuItem.Text = "Account Passbook Print"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewPolicyToolStripMenuItem, Me.ManagePolicyToolStripMenuItem, Me.PolicyRenewalToolStripMenuItem, Me.PolicyRenewalToolStripMenuItem1, Me.PolicyRenewalTransactionsToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(51, 20)
        Me.ToolStripMenuItem1.Text = "Policy"
        '
        'AddNewPolicyToolStripMenuItem
        '
        Me.AddNewPolicyToolStripMenuItem.Name = "AddNewPolicyToolStripMenuItem"
        Me.AddNewPolicyToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AddNewPolicyToolStripMenuItem.Text = "Add New Policy"
        '
        'ManagePolicyToolStripMenuItem
        '
        Me.ManagePolicyToolStripMenuItem.Name = "ManagePolicyToolStripMenuItem"
        Me.ManagePolicyToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ManagePolicyToolStripMenuItem.Text = "Manage All Policy"
        '
        'PolicyRenewalToolStripMenuItem
        '
        Me.PolicyRenewalToolStripMenuItem.Name = "PolicyRenewalToolStripMenuItem"
        Me.PolicyRenewalToolStripMenuItem.Size = New System.Drawing.Size(218, 6)
        '
        'PolicyRenewalToolStripMenuItem1
        '
        Me.PolicyRenewalToolStripMenuItem1.Name = "PolicyRenewalToolStripMenuItem1"
        Me.PolicyRenewalToolStripMenuItem1.Size = New System.Drawing.Size(221, 22)
        Me.PolicyRenewalToolStripMenuItem1.Text = "Renew Policy"
        '
        'PolicyRenewalTransactionsToolStripMenuItem
        '
        Me.PolicyRenewalTransactionsToolStripMenuItem.Name = "PolicyRenewalTransactionsToolStripMenuItem"
        Me.PolicyRenewalTransactionsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.PolicyRenewalTransactionsToolStripMenuItem.Text = "Policy Renewal Transactions"
        '
        'LoansToolStripMenuItem
        '
        Me.LoansToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SingleLoanEntryToolStripMenuItem, Me.GroupLoanEntryToolStripMenuItem, Me.GroupLoanListToolStripMenuItem, Me.GroupLoanMemberAddToolStripMenuItem, Me.ToolStripSeparator11, Me.GroupLoanDisbursementToolStripMenuItem, Me.GroupLoanEMIPaymentToolStripMenuItem, Me.ToolStripSeparator2, Me.LoanDisbursementToolStripMenuItem, Me.LoanEMIPaymentToolStripMenuItem, Me.ToolStripSeparator15, Me.LoanSearchMemberBranchWiseToolStripMenuItem, Me.LoanAccountLedgerToolStripMenuItem})
        Me.LoansToolStripMenuItem.Name = "LoansToolStripMenuItem"
        Me.LoansToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.LoansToolStripMenuItem.Text = "Loans"
        '
        'SingleLoanEntryToolStripMenuItem
        '
        Me.SingleLoanEntryToolStripMenuItem.Name = "SingleLoanEntryToolStripMenuItem"
        Me.SingleLoanEntryToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.SingleLoanEntryToolStripMenuItem.Text = "Single Loan Entry"
        '
        'GroupLoanEntryToolStripMenuItem
        '
        Me.GroupLoanEntryToolStripMenuItem.Name = "GroupLoanEntryToolStripMenuItem"
        Me.GroupLoanEntryToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.GroupLoanEntryToolStripMenuItem.Text = "Group Loan Entry"
        '
        'GroupLoanListToolStripMenuItem
        '
        Me.GroupLoanListToolStripMenuItem.Name = "GroupLoanListToolStripMenuItem"
        Me.GroupLoanListToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.GroupLoanListToolStripMenuItem.Text = "Group Loan List"
        '
        'GroupLoanMemberAddToolStripMenuItem
        '
        Me.GroupLoanMemberAddToolStripMenuItem.Name = "GroupLoanMemberAddToolStripMenuItem"
        Me.GroupLoanMemberAddToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.GroupLoanMemberAddToolStripMenuItem.Text = "Group Loan Member Add"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(259, 6)
        '
        'GroupLoanDisbursementToolStripMenuItem
        '
        Me.GroupLoanDisbursementToolStripMenuItem.Name = "GroupLoanDisbursementToolStripMenuItem"
        Me.GroupLoanDisbursementToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.GroupLoanDisbursementToolStripMenuItem.Text = "Group Loan Disbursement"
        '
        'GroupLoanEMIPaymentToolStripMenuItem
        '
        Me.GroupLoanEMIPaymentToolStripMenuItem.Name = "GroupLoanEMIPaymentToolStripMenuItem"
        Me.GroupLoanEMIPaymentToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.GroupLoanEMIPaymentToolStripMenuItem.Text = "Group Loan EMI Payment"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(259, 6)
        '
        'LoanDisbursementToolStripMenuItem
        '
        Me.LoanDisbursementToolStripMenuItem.Name = "LoanDisbursementToolStripMenuItem"
        Me.LoanDisbursementToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.LoanDisbursementToolStripMenuItem.Text = "Single Loan Disbursement"
        '
        'LoanEMIPaymentToolStripMenuItem
        '
        Me.LoanEMIPaymentToolStripMenuItem.Name = "LoanEMIPaymentToolStripMenuItem"
        Me.LoanEMIPaymentToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.LoanEMIPaymentToolStripMenuItem.Text = "Single Loan EMI Payment"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(259, 6)
        '
        'LoanSearchMemberBranchWiseToolStripMenuItem
        '
        Me.LoanSearchMemberBranchWiseToolStripMenuItem.Name = "LoanSearchMemberBranchWiseToolStripMenuItem"
        Me.LoanSearchMemberBranchWiseToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.LoanSearchMemberBranchWiseToolStripMenuItem.Text = "Loan Search Member / Branch Wise"
        '
        'LoanAccountLedgerToolStripMenuItem
        '
        Me.LoanAccountLedgerToolStripMenuItem.Name = "LoanAccountLedgerToolStripMenuItem"
        Me.LoanAccountLedgerToolStripMenuItem.Size = New System.Drawing.Size(262, 22)
        Me.LoanAccountLedgerToolStripMenuItem.Text = "Loan Account Ledger"
        '
        'ApprovalToolStripMenuItem
        '
        Me.ApprovalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmployeeToolStripMenuItem, Me.MemberDocumentsApprovalToolStripMenuItem, Me.ToolStripSeparator19, Me.SavingsAccountApprovalToolStripMenuItem, Me.SavingsAccountTransactionApprovalToolStripMenuItem, Me.ToolStripSeparator18, Me.LoanApprovalToolStripMenuItem1, Me.GroupToolStripMenuItem})
        Me.ApprovalToolStripMenuItem.Name = "ApprovalToolStripMenuItem"
        Me.ApprovalToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.ApprovalToolStripMenuItem.Text = "Approval"
        '
        'EmployeeToolStripMenuItem
        '
        Me.EmployeeToolStripMenuItem.Name = "EmployeeToolStripMenuItem"
        Me.EmployeeToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.EmployeeToolStripMenuItem.Text = "Member Joining Approval"
        '
        'MemberDocumentsApprovalToolStripMenuItem
        '
        Me.MemberDocumentsApprovalToolStripMenuItem.Name = "MemberDocumentsApprovalToolStripMenuItem"
        Me.MemberDocumentsApprovalToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.MemberDocumentsApprovalToolStripMenuItem.Text = "Member Documents Approval"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(231, 6)
        '
        'SavingsAccountApprovalToolStripMenuItem
        '
        Me.SavingsAccountApprovalToolStripMenuItem.Name = "SavingsAccountApprovalToolStripMenuItem"
        Me.SavingsAccountApprovalToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SavingsAccountApprovalToolStripMenuItem.Text = "Savings Account Approval"
        '
        'SavingsAccountTransactionApprovalToolStripMenuItem
        '
        Me.SavingsAccountTransactionApprovalToolStripMenuItem.Name = "SavingsAccountTransactionApprovalToolStripMenuItem"
        Me.SavingsAccountTransactionApprovalToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SavingsAccountTransactionApprovalToolStripMenuItem.Text = "Savings Account Transaction Approval"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(231, 6)
        '
        'LoanApprovalToolStripMenuItem1
        '
        Me.LoanApprovalToolStripMenuItem1.Name = "LoanApprovalToolStripMenuItem1"
        Me.LoanApprovalToolStripMenuItem1.Size = New System.Drawing.Size(234, 22)
        Me.LoanApprovalToolStripMenuItem1.Text = "Single Loan Approval"
        '
        'GroupToolStripMenuItem
        '
        Me.GroupToolStripMenuItem.Name = "GroupToolStripMenuItem"
        Me.GroupToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.GroupToolStripMenuItem.Text = "Group Loan Approval"
        '
        'ModificationsToolStripMenuItem
        '
        Me.ModificationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MemberDataToolStripMenuItem, Me.LoansDataToolStripMenuItem, Me.ToolStripSeparator1, Me.EmployeeDataToolStripMenuItem, Me.AdminDataToolStripMenuItem, Me.LoanApprovalModifyToolStripMenuItem})
        Me.ModificationsToolStripMenuItem.Name = "ModificationsToolStripMenuItem"
        Me.ModificationsToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.ModificationsToolStripMenuItem.Text = "Modifications"
        '
        'MemberDataToolStripMenuItem
        '
        Me.MemberDataToolStripMenuItem.Name = "MemberDataToolStripMenuItem"
        Me.MemberDataToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.MemberDataToolStripMenuItem.Text = "Member Modify"
        '
        'LoansDataToolStripMenuItem
        '
        Me.LoansDataToolStripMenuItem.Name = "LoansDataToolStripMenuItem"
        Me.LoansDataToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.LoansDataToolStripMenuItem.Text = "Executive Modify"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(200, 6)
        '
        'EmployeeDataToolStripMenuItem
        '
        Me.EmployeeDataToolStripMenuItem.Name = "EmployeeDataToolStripMenuItem"
        Me.EmployeeDataToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.EmployeeDataToolStripMenuItem.Text = "Savings Account Modify"
        '
        'AdminDataToolStripMenuItem
        '
        Me.AdminDataToolStripMenuItem.Name = "AdminDataToolStripMenuItem"
        Me.AdminDataToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AdminDataToolStripMenuItem.Text = "Loan Modify"
        '
        'LoanApprovalModifyToolStripMenuItem
        '
        Me.LoanApprovalModifyToolStripMenuItem.Name = "LoanApprovalModifyToolStripMenuItem"
        Me.LoanApprovalModifyToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.LoanApprovalModifyToolStripMenuItem.Text = "Loan Approval Modify"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CashBookBankBookToolStripMenuItem, Me.BankDepositEntryToolStripMenuItem, Me.BankWithdrawalEntryToolStripMenuItem, Me.BankAccountLedgerToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.AccountsToolStripMenuItem.Text = "Accounts"
        '
        'CashBookBankBookToolStripMenuItem
        '
        Me.CashBookBankBookToolStripMenuItem.Name = "CashBookBankBookToolStripMenuItem"
        Me.CashBookBankBookToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.CashBookBankBookToolStripMenuItem.Text = "Cash Book / Bank Book"
        '
        'BankDepositEntryToolStripMenuItem
        '
        Me.BankDepositEntryToolStripMenuItem.Name = "BankDepositEntryToolStripMenuItem"
        Me.BankDepositEntryToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BankDepositEntryToolStripMenuItem.Text = "Bank Deposit Entry"
        '
        'BankWithdrawalEntryToolStripMenuItem
        '
        Me.BankWithdrawalEntryToolStripMenuItem.Name = "BankWithdrawalEntryToolStripMenuItem"
        Me.BankWithdrawalEntryToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BankWithdrawalEntryToolStripMenuItem.Text = "Bank Withdrawal Entry"
        '
        'BankAccountLedgerToolStripMenuItem
        '
        Me.BankAccountLedgerToolStripMenuItem.Name = "BankAccountLedgerToolStripMenuItem"
        Me.BankAccountLedgerToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.BankAccountLedgerToolStripMenuItem.Text = "Bank Account Ledger"
        '
        'IncentiveToolStripMenuItem
        '
        Me.IncentiveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IncentiveChartToolStripMenuItem, Me.ExecutiveIncentivesToolStripMenuItem})
        Me.IncentiveToolStripMenuItem.Name = "IncentiveToolStripMenuItem"
        Me.IncentiveToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.IncentiveToolStripMenuItem.Text = "Incentive"
        '
        'IncentiveChartToolStripMenuItem
        '
        Me.IncentiveChartToolStripMenuItem.Name = "IncentiveChartToolStripMenuItem"
        Me.IncentiveChartToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.IncentiveChartToolStripMenuItem.Text = "Incentive Chart"
        '
        'ExecutiveIncentivesToolStripMenuItem
        '
        Me.ExecutiveIncentivesToolStripMenuItem.Name = "ExecutiveIncentivesToolStripMenuItem"
        Me.ExecutiveIncentivesToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExecutiveIncentivesToolStripMenuItem.Text = "Executive Incentives"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.BusinessReportToolStripMenuItem1, Me.AccountReportToolStripMenuItem, Me.LoanReportToolStripMenuItem, Me.PaymentReportToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JoiningAcknowledgementPrintToolStripMenuItem, Me.IDcardPrintToolStripMenuItem1, Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem, Me.PassbookPrintToolStripMenuItem, Me.ChequePrintToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'JoiningAcknowledgementPrintToolStripMenuItem
        '
        Me.JoiningAcknowledgementPrintToolStripMenuItem.Name = "JoiningAcknowledgementPrintToolStripMenuItem"
        Me.JoiningAcknowledgementPrintToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.JoiningAcknowledgementPrintToolStripMenuItem.Text = "Joining Acknowledgement Print"
        '
        'IDcardPrintToolStripMenuItem1
        '
        Me.IDcardPrintToolStripMenuItem1.Name = "IDcardPrintToolStripMenuItem1"
        Me.IDcardPrintToolStripMenuItem1.Size = New System.Drawing.Size(243, 22)
        Me.IDcardPrintToolStripMenuItem1.Text = "ID-card Print"
        '
        'AllKindsOfMoneyReceiptPrintToolStripMenuItem
        '
        Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem.Name = "AllKindsOfMoneyReceiptPrintToolStripMenuItem"
        Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem.Text = "Transaction Receipt Print"
        '
        'PassbookPrintToolStripMenuItem
        '
        Me.PassbookPrintToolStripMenuItem.Name = "PassbookPrintToolStripMenuItem"
        Me.PassbookPrintToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.PassbookPrintToolStripMenuItem.Text = "Passbook Print"
        '
        'ChequePrintToolStripMenuItem
        '
        Me.ChequePrintToolStripMenuItem.Name = "ChequePrintToolStripMenuItem"
        Me.ChequePrintToolStripMenuItem.Size = New System.Drawing.Size(243, 22)
        Me.ChequePrintToolStripMenuItem.Text = "Cheque Print"
        '
        'BusinessReportToolStripMenuItem1
        '
        Me.BusinessReportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AssociateSelfAndTeamToolStripMenuItem, Me.AssociateTeamToolStripMenuItem})
        Me.BusinessReportToolStripMenuItem1.Name = "BusinessReportToolStripMenuItem1"
        Me.BusinessReportToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.BusinessReportToolStripMenuItem1.Text = "Business Report "
        '
        'AssociateSelfAndTeamToolStripMenuItem
        '
        Me.AssociateSelfAndTeamToolStripMenuItem.Name = "AssociateSelfAndTeamToolStripMenuItem"
        Me.AssociateSelfAndTeamToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AssociateSelfAndTeamToolStripMenuItem.Text = "Associate Self"
        '
        'AssociateTeamToolStripMenuItem
        '
        Me.AssociateTeamToolStripMenuItem.Name = "AssociateTeamToolStripMenuItem"
        Me.AssociateTeamToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AssociateTeamToolStripMenuItem.Text = "Associate Team "
        '
        'AccountReportToolStripMenuItem
        '
        Me.AccountReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SavingsAccountReportToolStripMenuItem})
        Me.AccountReportToolStripMenuItem.Name = "AccountReportToolStripMenuItem"
        Me.AccountReportToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.AccountReportToolStripMenuItem.Text = "Account Report"
        '
        'SavingsAccountReportToolStripMenuItem
        '
        Me.SavingsAccountReportToolStripMenuItem.Name = "SavingsAccountReportToolStripMenuItem"
        Me.SavingsAccountReportToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.SavingsAccountReportToolStripMenuItem.Text = "Savings Account Report"
        '
        'LoanReportToolStripMenuItem
        '
        Me.LoanReportToolStripMenuItem.Name = "LoanReportToolStripMenuItem"
        Me.LoanReportToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.LoanReportToolStripMenuItem.Text = "Loan Report "
        '
        'PaymentReportToolStripMenuItem
        '
        Me.PaymentReportToolStripMenuItem.Name = "PaymentReportToolStripMenuItem"
        Me.PaymentReportToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PaymentReportToolStripMenuItem.Text = "Payment Report"
        '
        'HRMToolStripMenuItem
        '
        Me.HRMToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageEmloyeeToolStripMenuItem, Me.ApplicationControllerToolStripMenuItem, Me.APKManagerToolStripMenuItem})
        Me.HRMToolStripMenuItem.Name = "HRMToolStripMenuItem"
        Me.HRMToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.HRMToolStripMenuItem.Text = "HRM"
        '
        'ManageEmloyeeToolStripMenuItem
        '
        Me.ManageEmloyeeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddEmployeeToolStripMenuItem, Me.EmployeeListToolStripMenuItem, Me.EmployeeTransactionsToolStripMenuItem})
        Me.ManageEmloyeeToolStripMenuItem.Name = "ManageEmloyeeToolStripMenuItem"
        Me.ManageEmloyeeToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ManageEmloyeeToolStripMenuItem.Text = "Manage Executive"
        '
        'AddEmployeeToolStripMenuItem
        '
        Me.AddEmployeeToolStripMenuItem.Name = "AddEmployeeToolStripMenuItem"
        Me.AddEmployeeToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.AddEmployeeToolStripMenuItem.Text = "Add Executive"
        '
        'EmployeeListToolStripMenuItem
        '
        Me.EmployeeListToolStripMenuItem.Name = "EmployeeListToolStripMenuItem"
        Me.EmployeeListToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.EmployeeListToolStripMenuItem.Text = "Executive List"
        '
        'EmployeeTransactionsToolStripMenuItem
        '
        Me.EmployeeTransactionsToolStripMenuItem.Name = "EmployeeTransactionsToolStripMenuItem"
        Me.EmployeeTransactionsToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.EmployeeTransactionsToolStripMenuItem.Text = "Executive Transactions"
        '
        'ApplicationControllerToolStripMenuItem
        '
        Me.ApplicationControllerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ActiveEmployeeAppToolStripMenuItem, Me.DeactivatedEmployeeListToolStripMenuItem})
        Me.ApplicationControllerToolStripMenuItem.Name = "ApplicationControllerToolStripMenuItem"
        Me.ApplicationControllerToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ApplicationControllerToolStripMenuItem.Text = "Application Controller"
        '
        'ActiveEmployeeAppToolStripMenuItem
        '
        Me.ActiveEmployeeAppToolStripMenuItem.Name = "ActiveEmployeeAppToolStripMenuItem"
        Me.ActiveEmployeeAppToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ActiveEmployeeAppToolStripMenuItem.Text = "Activate Members App"
        '
        'DeactivatedEmployeeListToolStripMenuItem
        '
        Me.DeactivatedEmployeeListToolStripMenuItem.Name = "DeactivatedEmployeeListToolStripMenuItem"
        Me.DeactivatedEmployeeListToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.DeactivatedEmployeeListToolStripMenuItem.Text = "Deactivated Members App"
        '
        'APKManagerToolStripMenuItem
        '
        Me.APKManagerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageSlidersToolStripMenuItem})
        Me.APKManagerToolStripMenuItem.Name = "APKManagerToolStripMenuItem"
        Me.APKManagerToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.APKManagerToolStripMenuItem.Text = "APK Manager"
        '
        'ManageSlidersToolStripMenuItem
        '
        Me.ManageSlidersToolStripMenuItem.Name = "ManageSlidersToolStripMenuItem"
        Me.ManageSlidersToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ManageSlidersToolStripMenuItem.Text = "Manage Sliders"
        '
        'SMSToolStripMenuItem
        '
        Me.SMSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SendSMSToolStripMenuItem, Me.ToolStripMenuItem2, Me.SentSMSLogsToolStripMenuItem, Me.ToolStripSeparator21, Me.AutoSMSToolStripMenuItem, Me.IndividualSMSToolStripMenuItem, Me.GroupSMSToolStripMenuItem, Me.NotificationSMSToolStripMenuItem})
        Me.SMSToolStripMenuItem.Name = "SMSToolStripMenuItem"
        Me.SMSToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.SMSToolStripMenuItem.Text = "SMS"
        '
        'SendSMSToolStripMenuItem
        '
        Me.SendSMSToolStripMenuItem.Name = "SendSMSToolStripMenuItem"
        Me.SendSMSToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SendSMSToolStripMenuItem.Text = "Send SMS"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem2.Text = "SMS Dashboard"
        '
        'SentSMSLogsToolStripMenuItem
        '
        Me.SentSMSLogsToolStripMenuItem.Name = "SentSMSLogsToolStripMenuItem"
        Me.SentSMSLogsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.SentSMSLogsToolStripMenuItem.Text = "Sent SMS Logs"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(160, 6)
        '
        'AutoSMSToolStripMenuItem
        '
        Me.AutoSMSToolStripMenuItem.Name = "AutoSMSToolStripMenuItem"
        Me.AutoSMSToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AutoSMSToolStripMenuItem.Text = "Auto SMS"
        '
        'IndividualSMSToolStripMenuItem
        '
        Me.IndividualSMSToolStripMenuItem.Name = "IndividualSMSToolStripMenuItem"
        Me.IndividualSMSToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.IndividualSMSToolStripMenuItem.Text = "Individual SMS"
        '
        'GroupSMSToolStripMenuItem
        '
        Me.GroupSMSToolStripMenuItem.Name = "GroupSMSToolStripMenuItem"
        Me.GroupSMSToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.GroupSMSToolStripMenuItem.Text = "Group SMS"
        '
        'NotificationSMSToolStripMenuItem
        '
        Me.NotificationSMSToolStripMenuItem.Name = "NotificationSMSToolStripMenuItem"
        Me.NotificationSMSToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.NotificationSMSToolStripMenuItem.Text = "Notification SMS"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditProfileToolStripMenuItem, Me.ChangePasswordToolStripMenuItem, Me.ToolStripSeparator5, Me.AddNewUserToolStripMenuItem, Me.ActiveSoftwareUsersToolStripMenuItem, Me.ToolStripSeparator10, Me.LogoutAccountToolStripMenuItem1})
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.MoreToolStripMenuItem.Text = "Profile"
        '
        'EditProfileToolStripMenuItem
        '
        Me.EditProfileToolStripMenuItem.Name = "EditProfileToolStripMenuItem"
        Me.EditProfileToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.EditProfileToolStripMenuItem.Text = "Edit My Profile"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change My Password"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(185, 6)
        '
        'AddNewUserToolStripMenuItem
        '
        Me.AddNewUserToolStripMenuItem.Name = "AddNewUserToolStripMenuItem"
        Me.AddNewUserToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AddNewUserToolStripMenuItem.Text = "Add New User"
        '
        'ActiveSoftwareUsersToolStripMenuItem
        '
        Me.ActiveSoftwareUsersToolStripMenuItem.Name = "ActiveSoftwareUsersToolStripMenuItem"
        Me.ActiveSoftwareUsersToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ActiveSoftwareUsersToolStripMenuItem.Text = "Active Software Users"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(185, 6)
        '
        'LogoutAccountToolStripMenuItem1
        '
        Me.LogoutAccountToolStripMenuItem1.Name = "LogoutAccountToolStripMenuItem1"
        Me.LogoutAccountToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.LogoutAccountToolStripMenuItem1.Text = "Logout My Account"
        '
        'SoftwareToolStripMenuItem
        '
        Me.SoftwareToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.APIStatusToolStripMenuItem, Me.DownloadBackupToolStripMenuItem, Me.CheckUpdateToolStripMenuItem})
        Me.SoftwareToolStripMenuItem.Name = "SoftwareToolStripMenuItem"
        Me.SoftwareToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.SoftwareToolStripMenuItem.Text = "Software"
        '
        'APIStatusToolStripMenuItem
        '
        Me.APIStatusToolStripMenuItem.Name = "APIStatusToolStripMenuItem"
        Me.APIStatusToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.APIStatusToolStripMenuItem.Text = "API Status"
        '
        'DownloadBackupToolStripMenuItem
        '
        Me.DownloadBackupToolStripMenuItem.Name = "DownloadBackupToolStripMenuItem"
        Me.DownloadBackupToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DownloadBackupToolStripMenuItem.Text = "Download Backup"
        '
        'CheckUpdateToolStripMenuItem
        '
        Me.CheckUpdateToolStripMenuItem.Name = "CheckUpdateToolStripMenuItem"
        Me.CheckUpdateToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CheckUpdateToolStripMenuItem.Text = "Check Update"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutUsToolStripMenuItem, Me.HelpAndSupportToolStripMenuItem, Me.SoftwareStatusToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutUsToolStripMenuItem
        '
        Me.AboutUsToolStripMenuItem.Name = "AboutUsToolStripMenuItem"
        Me.AboutUsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.AboutUsToolStripMenuItem.Text = "About us"
        '
        'HelpAndSupportToolStripMenuItem
        '
        Me.HelpAndSupportToolStripMenuItem.Name = "HelpAndSupportToolStripMenuItem"
        Me.HelpAndSupportToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.HelpAndSupportToolStripMenuItem.Text = "Help and Support"
        '
        'SoftwareStatusToolStripMenuItem
        '
        Me.SoftwareStatusToolStripMenuItem.Name = "SoftwareStatusToolStripMenuItem"
        Me.SoftwareStatusToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SoftwareStatusToolStripMenuItem.Text = "Software Status"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Label1)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges1
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Guna2CustomGradientPanel1.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(0, 27)
        Me.Guna2CustomGradientPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1351, 33)
        Me.Guna2CustomGradientPanel1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Symbol", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label1.Location = New System.Drawing.Point(563, 4)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(238, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SOFTWARE DASHBOARD"
        '
        'Guna2CustomGradientPanel2
        '
        Me.Guna2CustomGradientPanel2.AutoScroll = True
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ShadowPanel13)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ShadowPanel12)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ShadowPanel5)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ShadowPanel4)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ShadowPanel3)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ShadowPanel2)
        Me.Guna2CustomGradientPanel2.Controls.Add(Me.Guna2ShadowPanel1)
        Me.Guna2CustomGradientPanel2.CustomizableEdges = CustomizableEdges3
        Me.Guna2CustomGradientPanel2.FillColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel2.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Guna2CustomGradientPanel2.Location = New System.Drawing.Point(0, 62)
        Me.Guna2CustomGradientPanel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2CustomGradientPanel2.Name = "Guna2CustomGradientPanel2"
        Me.Guna2CustomGradientPanel2.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Me.Guna2CustomGradientPanel2.Size = New System.Drawing.Size(197, 615)
        Me.Guna2CustomGradientPanel2.TabIndex = 3
        '
        'Guna2ShadowPanel13
        '
        Me.Guna2ShadowPanel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel13.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Guna2ShadowPanel13.Controls.Add(Me.available_share)
        Me.Guna2ShadowPanel13.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel13.Location = New System.Drawing.Point(3, 458)
        Me.Guna2ShadowPanel13.Name = "Guna2ShadowPanel13"
        Me.Guna2ShadowPanel13.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel13.Size = New System.Drawing.Size(191, 65)
        Me.Guna2ShadowPanel13.TabIndex = 5
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(82, 22)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(92, 19)
        Me.Guna2HtmlLabel5.TabIndex = 1
        Me.Guna2HtmlLabel5.Text = "Available Share"
        '
        'available_share
        '
        Me.available_share.BackColor = System.Drawing.Color.Transparent
        Me.available_share.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.available_share.Location = New System.Drawing.Point(10, 13)
        Me.available_share.Name = "available_share"
        Me.available_share.Size = New System.Drawing.Size(36, 32)
        Me.available_share.TabIndex = 0
        Me.available_share.Text = "000"
        '
        'Guna2ShadowPanel12
        '
        Me.Guna2ShadowPanel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel12.Controls.Add(Me.Guna2HtmlLabel2)
        Me.Guna2ShadowPanel12.Controls.Add(Me.share_price)
        Me.Guna2ShadowPanel12.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel12.Location = New System.Drawing.Point(4, 387)
        Me.Guna2ShadowPanel12.Name = "Guna2ShadowPanel12"
        Me.Guna2ShadowPanel12.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel12.Size = New System.Drawing.Size(191, 65)
        Me.Guna2ShadowPanel12.TabIndex = 5
        '
        'Guna2HtmlLabel2
        '
        Me.Guna2HtmlLabel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel2.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel2.Location = New System.Drawing.Point(82, 22)
        Me.Guna2HtmlLabel2.Name = "Guna2HtmlLabel2"
        Me.Guna2HtmlLabel2.Size = New System.Drawing.Size(68, 19)
        Me.Guna2HtmlLabel2.TabIndex = 1
        Me.Guna2HtmlLabel2.Text = "Share Price"
        '
        'share_price
        '
        Me.share_price.BackColor = System.Drawing.Color.Transparent
        Me.share_price.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.share_price.Location = New System.Drawing.Point(10, 13)
        Me.share_price.Name = "share_price"
        Me.share_price.Size = New System.Drawing.Size(36, 32)
        Me.share_price.TabIndex = 0
        Me.share_price.Text = "000"
        '
        'Guna2ShadowPanel5
        '
        Me.Guna2ShadowPanel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel5.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Guna2ShadowPanel5.Controls.Add(Me.branch)
        Me.Guna2ShadowPanel5.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel5.Location = New System.Drawing.Point(3, 321)
        Me.Guna2ShadowPanel5.Name = "Guna2ShadowPanel5"
        Me.Guna2ShadowPanel5.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel5.Size = New System.Drawing.Size(191, 60)
        Me.Guna2ShadowPanel5.TabIndex = 4
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel13.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(83, 19)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(93, 19)
        Me.Guna2HtmlLabel13.TabIndex = 1
        Me.Guna2HtmlLabel13.Text = "Active Branches"
        '
        'branch
        '
        Me.branch.BackColor = System.Drawing.Color.Transparent
        Me.branch.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.branch.Location = New System.Drawing.Point(11, 15)
        Me.branch.Name = "branch"
        Me.branch.Size = New System.Drawing.Size(36, 32)
        Me.branch.TabIndex = 0
        Me.branch.Text = "000"
        '
        'Guna2ShadowPanel4
        '
        Me.Guna2ShadowPanel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel4.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Guna2ShadowPanel4.Controls.Add(Me.staff)
        Me.Guna2ShadowPanel4.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel4.Location = New System.Drawing.Point(3, 246)
        Me.Guna2ShadowPanel4.Name = "Guna2ShadowPanel4"
        Me.Guna2ShadowPanel4.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel4.Size = New System.Drawing.Size(191, 69)
        Me.Guna2ShadowPanel4.TabIndex = 4
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel11.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(80, 23)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(73, 19)
        Me.Guna2HtmlLabel11.TabIndex = 1
        Me.Guna2HtmlLabel11.Text = "Active Staffs"
        '
        'staff
        '
        Me.staff.BackColor = System.Drawing.Color.Transparent
        Me.staff.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.staff.Location = New System.Drawing.Point(11, 16)
        Me.staff.Name = "staff"
        Me.staff.Size = New System.Drawing.Size(36, 32)
        Me.staff.TabIndex = 0
        Me.staff.Text = "000"
        '
        'Guna2ShadowPanel3
        '
        Me.Guna2ShadowPanel3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel3.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Guna2ShadowPanel3.Controls.Add(Me.group_loan)
        Me.Guna2ShadowPanel3.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel3.Location = New System.Drawing.Point(3, 176)
        Me.Guna2ShadowPanel3.Name = "Guna2ShadowPanel3"
        Me.Guna2ShadowPanel3.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel3.Size = New System.Drawing.Size(191, 65)
        Me.Guna2ShadowPanel3.TabIndex = 3
        '
        'Guna2HtmlLabel9
        '
        Me.Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel9.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(80, 27)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(78, 19)
        Me.Guna2HtmlLabel9.TabIndex = 1
        Me.Guna2HtmlLabel9.Text = "Group Loans"
        '
        'group_loan
        '
        Me.group_loan.BackColor = System.Drawing.Color.Transparent
        Me.group_loan.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.group_loan.Location = New System.Drawing.Point(11, 17)
        Me.group_loan.Name = "group_loan"
        Me.group_loan.Size = New System.Drawing.Size(36, 32)
        Me.group_loan.TabIndex = 0
        Me.group_loan.Text = "000"
        '
        'Guna2ShadowPanel2
        '
        Me.Guna2ShadowPanel2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel2.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Guna2ShadowPanel2.Controls.Add(Me.single_loan)
        Me.Guna2ShadowPanel2.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel2.Location = New System.Drawing.Point(4, 99)
        Me.Guna2ShadowPanel2.Name = "Guna2ShadowPanel2"
        Me.Guna2ShadowPanel2.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel2.Size = New System.Drawing.Size(191, 71)
        Me.Guna2ShadowPanel2.TabIndex = 2
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel7.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(79, 26)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(91, 19)
        Me.Guna2HtmlLabel7.TabIndex = 1
        Me.Guna2HtmlLabel7.Text = "Personal Loans"
        '
        'single_loan
        '
        Me.single_loan.BackColor = System.Drawing.Color.Transparent
        Me.single_loan.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.single_loan.Location = New System.Drawing.Point(10, 14)
        Me.single_loan.Name = "single_loan"
        Me.single_loan.Size = New System.Drawing.Size(36, 32)
        Me.single_loan.TabIndex = 0
        Me.single_loan.Text = "000"
        '
        'Guna2ShadowPanel1
        '
        Me.Guna2ShadowPanel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel1.Controls.Add(Me.Guna2HtmlLabel6)
        Me.Guna2ShadowPanel1.Controls.Add(Me.members)
        Me.Guna2ShadowPanel1.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel1.Location = New System.Drawing.Point(3, 24)
        Me.Guna2ShadowPanel1.Name = "Guna2ShadowPanel1"
        Me.Guna2ShadowPanel1.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel1.Size = New System.Drawing.Size(191, 69)
        Me.Guna2ShadowPanel1.TabIndex = 0
        '
        'Guna2HtmlLabel6
        '
        Me.Guna2HtmlLabel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel6.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel6.Location = New System.Drawing.Point(79, 25)
        Me.Guna2HtmlLabel6.Name = "Guna2HtmlLabel6"
        Me.Guna2HtmlLabel6.Size = New System.Drawing.Size(97, 19)
        Me.Guna2HtmlLabel6.TabIndex = 1
        Me.Guna2HtmlLabel6.Text = "Active Members"
        '
        'members
        '
        Me.members.BackColor = System.Drawing.Color.Transparent
        Me.members.Font = New System.Drawing.Font("Segoe UI", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.members.Location = New System.Drawing.Point(10, 12)
        Me.members.Name = "members"
        Me.members.Size = New System.Drawing.Size(36, 32)
        Me.members.TabIndex = 0
        Me.members.Text = "000"
        '
        'Guna2CustomGradientPanel3
        '
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.useridLBL)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.logintime)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2Button2)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2ImageButton1)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.networklbl)
        Me.Guna2CustomGradientPanel3.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2CustomGradientPanel3.CustomizableEdges = CustomizableEdges5
        Me.Guna2CustomGradientPanel3.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2CustomGradientPanel3.Location = New System.Drawing.Point(1, 678)
        Me.Guna2CustomGradientPanel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Guna2CustomGradientPanel3.Name = "Guna2CustomGradientPanel3"
        Me.Guna2CustomGradientPanel3.ShadowDecoration.CustomizableEdges = CustomizableEdges6
        Me.Guna2CustomGradientPanel3.Size = New System.Drawing.Size(1350, 36)
        Me.Guna2CustomGradientPanel3.TabIndex = 4
        '
        'useridLBL
        '
        Me.useridLBL.BackColor = System.Drawing.Color.Transparent
        Me.useridLBL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.useridLBL.Location = New System.Drawing.Point(111, 8)
        Me.useridLBL.Name = "useridLBL"
        Me.useridLBL.Size = New System.Drawing.Size(58, 17)
        Me.useridLBL.TabIndex = 6
        Me.useridLBL.Text = "-----------"
        '
        'logintime
        '
        Me.logintime.BackColor = System.Drawing.Color.Transparent
        Me.logintime.Location = New System.Drawing.Point(494, 8)
        Me.logintime.Name = "logintime"
        Me.logintime.Size = New System.Drawing.Size(216, 17)
        Me.logintime.TabIndex = 3
        Me.logintime.Text = "Login date-time : 31-May-2023 10:00 am"
        '
        'Guna2Button2
        '
        Me.Guna2Button2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Button2.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Button2.BorderRadius = 10
        Me.Guna2Button2.CustomizableEdges = CustomizableEdges7
        Me.Guna2Button2.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button2.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button2.FillColor = System.Drawing.Color.Red
        Me.Guna2Button2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button2.ForeColor = System.Drawing.Color.White
        Me.Guna2Button2.Location = New System.Drawing.Point(238, 6)
        Me.Guna2Button2.Name = "Guna2Button2"
        Me.Guna2Button2.ShadowDecoration.CustomizableEdges = CustomizableEdges8
        Me.Guna2Button2.Size = New System.Drawing.Size(96, 21)
        Me.Guna2Button2.TabIndex = 5
        Me.Guna2Button2.Text = "Logout"
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(12, 9)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(88, 17)
        Me.Guna2HtmlLabel1.TabIndex = 2
        Me.Guna2HtmlLabel1.Text = "Login username"
        '
        'Guna2ImageButton1
        '
        Me.Guna2ImageButton1.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2ImageButton1.HoverState.ImageSize = New System.Drawing.Size(260, 30)
        Me.Guna2ImageButton1.Image = CType(resources.GetObject("Guna2ImageButton1.Image"), System.Drawing.Image)
        Me.Guna2ImageButton1.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton1.ImageRotate = 0!
        Me.Guna2ImageButton1.ImageSize = New System.Drawing.Size(260, 30)
        Me.Guna2ImageButton1.Location = New System.Drawing.Point(1093, 0)
        Me.Guna2ImageButton1.Name = "Guna2ImageButton1"
        Me.Guna2ImageButton1.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2ImageButton1.ShadowDecoration.CustomizableEdges = CustomizableEdges9
        Me.Guna2ImageButton1.Size = New System.Drawing.Size(255, 29)
        Me.Guna2ImageButton1.TabIndex = 4
        '
        'networklbl
        '
        Me.networklbl.BackColor = System.Drawing.Color.Transparent
        Me.networklbl.Location = New System.Drawing.Point(797, 8)
        Me.networklbl.Name = "networklbl"
        Me.networklbl.Size = New System.Drawing.Size(163, 17)
        Me.networklbl.TabIndex = 3
        Me.networklbl.Text = "Network Availibility : Available"
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(1003, 6)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(81, 17)
        Me.Guna2HtmlLabel4.TabIndex = 3
        Me.Guna2HtmlLabel4.Text = "Developed By"
        '
        'Guna2CustomGradientPanel5
        '
        Me.Guna2CustomGradientPanel5.AutoSize = True
        Me.Guna2CustomGradientPanel5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Guna2CustomGradientPanel5.CustomizableEdges = CustomizableEdges10
        Me.Guna2CustomGradientPanel5.Location = New System.Drawing.Point(-6, 336)
        Me.Guna2CustomGradientPanel5.Name = "Guna2CustomGradientPanel5"
        Me.Guna2CustomGradientPanel5.ShadowDecoration.CustomizableEdges = CustomizableEdges11
        Me.Guna2CustomGradientPanel5.Size = New System.Drawing.Size(0, 0)
        Me.Guna2CustomGradientPanel5.TabIndex = 6
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.AutoScroll = True
        Me.Guna2Panel1.Controls.Add(Me.Guna2ShadowPanel8)
        Me.Guna2Panel1.Controls.Add(Me.Guna2ShadowPanel7)
        Me.Guna2Panel1.Controls.Add(Me.Guna2ShadowPanel6)
        Me.Guna2Panel1.Controls.Add(Me.DataGridView4)
        Me.Guna2Panel1.Controls.Add(Me.Guna2ShadowPanel11)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CustomGradientPanel10)
        Me.Guna2Panel1.Controls.Add(Me.loanReport)
        Me.Guna2Panel1.Controls.Add(Me.Guna2CustomGradientPanel8)
        Me.Guna2Panel1.CustomizableEdges = CustomizableEdges12
        Me.Guna2Panel1.Location = New System.Drawing.Point(201, 62)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.ShadowDecoration.CustomizableEdges = CustomizableEdges13
        Me.Guna2Panel1.Size = New System.Drawing.Size(1147, 615)
        Me.Guna2Panel1.TabIndex = 11
        '
        'Guna2ShadowPanel8
        '
        Me.Guna2ShadowPanel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel8.Controls.Add(Me.businessReport)
        Me.Guna2ShadowPanel8.Controls.Add(Me.Guna2CustomGradientPanel7)
        Me.Guna2ShadowPanel8.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel8.Location = New System.Drawing.Point(746, 1)
        Me.Guna2ShadowPanel8.Name = "Guna2ShadowPanel8"
        Me.Guna2ShadowPanel8.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel8.Size = New System.Drawing.Size(375, 230)
        Me.Guna2ShadowPanel8.TabIndex = 17
        '
        'businessReport
        '
        Me.businessReport.AllowUserToAddRows = False
        Me.businessReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.businessReport.Location = New System.Drawing.Point(3, 35)
        Me.businessReport.Name = "businessReport"
        Me.businessReport.RowTemplate.Height = 25
        Me.businessReport.Size = New System.Drawing.Size(369, 195)
        Me.businessReport.TabIndex = 5
        '
        'Guna2CustomGradientPanel7
        '
        Me.Guna2CustomGradientPanel7.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel7.BorderThickness = 2
        Me.Guna2CustomGradientPanel7.Controls.Add(Me.Label6)
        Me.Guna2CustomGradientPanel7.CustomizableEdges = CustomizableEdges14
        Me.Guna2CustomGradientPanel7.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel7.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel7.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel7.Name = "Guna2CustomGradientPanel7"
        Me.Guna2CustomGradientPanel7.ShadowDecoration.CustomizableEdges = CustomizableEdges15
        Me.Guna2CustomGradientPanel7.Size = New System.Drawing.Size(369, 34)
        Me.Guna2CustomGradientPanel7.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label6.Location = New System.Drawing.Point(146, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "BUSINESS REPORT"
        '
        'Guna2ShadowPanel7
        '
        Me.Guna2ShadowPanel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel7.Controls.Add(Me.DataGridView1)
        Me.Guna2ShadowPanel7.Controls.Add(Me.Guna2CustomGradientPanel6)
        Me.Guna2ShadowPanel7.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel7.Location = New System.Drawing.Point(3, 562)
        Me.Guna2ShadowPanel7.Name = "Guna2ShadowPanel7"
        Me.Guna2ShadowPanel7.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel7.Size = New System.Drawing.Size(1121, 235)
        Me.Guna2ShadowPanel7.TabIndex = 18
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(3, 35)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowTemplate.Height = 25
        Me.DataGridView1.Size = New System.Drawing.Size(1115, 197)
        Me.DataGridView1.TabIndex = 5
        '
        'Guna2CustomGradientPanel6
        '
        Me.Guna2CustomGradientPanel6.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel6.BorderThickness = 2
        Me.Guna2CustomGradientPanel6.Controls.Add(Me.Label5)
        Me.Guna2CustomGradientPanel6.CustomizableEdges = CustomizableEdges16
        Me.Guna2CustomGradientPanel6.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel6.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel6.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel6.Name = "Guna2CustomGradientPanel6"
        Me.Guna2CustomGradientPanel6.ShadowDecoration.CustomizableEdges = CustomizableEdges17
        Me.Guna2CustomGradientPanel6.Size = New System.Drawing.Size(1115, 34)
        Me.Guna2CustomGradientPanel6.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label5.Location = New System.Drawing.Point(492, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "UPCOMING MATURITY LIST"
        '
        'Guna2ShadowPanel6
        '
        Me.Guna2ShadowPanel6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel6.Controls.Add(Me.gv1)
        Me.Guna2ShadowPanel6.Controls.Add(Me.Guna2CustomGradientPanel9)
        Me.Guna2ShadowPanel6.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel6.Location = New System.Drawing.Point(341, 0)
        Me.Guna2ShadowPanel6.Name = "Guna2ShadowPanel6"
        Me.Guna2ShadowPanel6.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel6.Size = New System.Drawing.Size(405, 230)
        Me.Guna2ShadowPanel6.TabIndex = 16
        '
        'gv1
        '
        Me.gv1.AllowUserToAddRows = False
        Me.gv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gv1.Location = New System.Drawing.Point(3, 35)
        Me.gv1.Name = "gv1"
        Me.gv1.RowTemplate.Height = 25
        Me.gv1.Size = New System.Drawing.Size(397, 196)
        Me.gv1.TabIndex = 5
        '
        'Guna2CustomGradientPanel9
        '
        Me.Guna2CustomGradientPanel9.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel9.BorderThickness = 2
        Me.Guna2CustomGradientPanel9.Controls.Add(Me.Label8)
        Me.Guna2CustomGradientPanel9.CustomizableEdges = CustomizableEdges18
        Me.Guna2CustomGradientPanel9.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel9.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel9.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel9.Name = "Guna2CustomGradientPanel9"
        Me.Guna2CustomGradientPanel9.ShadowDecoration.CustomizableEdges = CustomizableEdges19
        Me.Guna2CustomGradientPanel9.Size = New System.Drawing.Size(397, 34)
        Me.Guna2CustomGradientPanel9.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label8.Location = New System.Drawing.Point(146, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "INVESTMENT HISTORY"
        '
        'DataGridView4
        '
        Me.DataGridView4.AllowUserToAddRows = False
        Me.DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView4.Location = New System.Drawing.Point(6, 267)
        Me.DataGridView4.Name = "DataGridView4"
        Me.DataGridView4.RowTemplate.Height = 25
        Me.DataGridView4.Size = New System.Drawing.Size(583, 292)
        Me.DataGridView4.TabIndex = 14
        '
        'Guna2ShadowPanel11
        '
        Me.Guna2ShadowPanel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2ShadowPanel11.Controls.Add(Me.bank_details)
        Me.Guna2ShadowPanel11.Controls.Add(Me.Guna2CustomGradientPanel11)
        Me.Guna2ShadowPanel11.FillColor = System.Drawing.Color.White
        Me.Guna2ShadowPanel11.Location = New System.Drawing.Point(590, 229)
        Me.Guna2ShadowPanel11.Name = "Guna2ShadowPanel11"
        Me.Guna2ShadowPanel11.ShadowColor = System.Drawing.Color.Black
        Me.Guna2ShadowPanel11.Size = New System.Drawing.Size(531, 330)
        Me.Guna2ShadowPanel11.TabIndex = 19
        '
        'bank_details
        '
        Me.bank_details.AllowUserToAddRows = False
        Me.bank_details.AllowUserToDeleteRows = False
        Me.bank_details.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.bank_details.Location = New System.Drawing.Point(3, 36)
        Me.bank_details.Name = "bank_details"
        Me.bank_details.ReadOnly = True
        Me.bank_details.RowTemplate.Height = 25
        Me.bank_details.Size = New System.Drawing.Size(525, 291)
        Me.bank_details.TabIndex = 5
        '
        'Guna2CustomGradientPanel11
        '
        Me.Guna2CustomGradientPanel11.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel11.BorderThickness = 2
        Me.Guna2CustomGradientPanel11.Controls.Add(Me.Label10)
        Me.Guna2CustomGradientPanel11.CustomizableEdges = CustomizableEdges20
        Me.Guna2CustomGradientPanel11.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel11.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel11.Location = New System.Drawing.Point(3, 3)
        Me.Guna2CustomGradientPanel11.Name = "Guna2CustomGradientPanel11"
        Me.Guna2CustomGradientPanel11.ShadowDecoration.CustomizableEdges = CustomizableEdges21
        Me.Guna2CustomGradientPanel11.Size = New System.Drawing.Size(525, 34)
        Me.Guna2CustomGradientPanel11.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label10.Location = New System.Drawing.Point(209, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(123, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "CASH IN BANK/HAND"
        '
        'Guna2CustomGradientPanel10
        '
        Me.Guna2CustomGradientPanel10.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel10.BorderThickness = 2
        Me.Guna2CustomGradientPanel10.Controls.Add(Me.Label9)
        Me.Guna2CustomGradientPanel10.CustomizableEdges = CustomizableEdges22
        Me.Guna2CustomGradientPanel10.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel10.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel10.Location = New System.Drawing.Point(6, 231)
        Me.Guna2CustomGradientPanel10.Name = "Guna2CustomGradientPanel10"
        Me.Guna2CustomGradientPanel10.ShadowDecoration.CustomizableEdges = CustomizableEdges23
        Me.Guna2CustomGradientPanel10.Size = New System.Drawing.Size(583, 39)
        Me.Guna2CustomGradientPanel10.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label9.Location = New System.Drawing.Point(241, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(143, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "BRANCH WISE SUMMARY"
        '
        'loanReport
        '
        Me.loanReport.AllowUserToAddRows = False
        Me.loanReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.loanReport.Location = New System.Drawing.Point(4, 34)
        Me.loanReport.Name = "loanReport"
        Me.loanReport.RowTemplate.Height = 25
        Me.loanReport.Size = New System.Drawing.Size(333, 197)
        Me.loanReport.TabIndex = 15
        '
        'Guna2CustomGradientPanel8
        '
        Me.Guna2CustomGradientPanel8.BorderColor = System.Drawing.Color.Black
        Me.Guna2CustomGradientPanel8.BorderThickness = 2
        Me.Guna2CustomGradientPanel8.Controls.Add(Me.Label7)
        Me.Guna2CustomGradientPanel8.CustomizableEdges = CustomizableEdges24
        Me.Guna2CustomGradientPanel8.FillColor = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel8.FillColor4 = System.Drawing.Color.DarkSalmon
        Me.Guna2CustomGradientPanel8.Location = New System.Drawing.Point(3, 2)
        Me.Guna2CustomGradientPanel8.Name = "Guna2CustomGradientPanel8"
        Me.Guna2CustomGradientPanel8.ShadowDecoration.CustomizableEdges = CustomizableEdges25
        Me.Guna2CustomGradientPanel8.Size = New System.Drawing.Size(335, 34)
        Me.Guna2CustomGradientPanel8.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Label7.Location = New System.Drawing.Point(112, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "LOAN REPORT"
        '
        'MainDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(5.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1351, 711)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.Controls.Add(Me.Guna2CustomGradientPanel5)
        Me.Controls.Add(Me.Guna2CustomGradientPanel3)
        Me.Controls.Add(Me.Guna2CustomGradientPanel2)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Controls.Add(Me.MainMenu)
        Me.Font = New System.Drawing.Font("Segoe UI", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximumSize = New System.Drawing.Size(1367, 750)
        Me.MinimumSize = New System.Drawing.Size(1364, 736)
        Me.Name = "MainDashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dramelix Banking Software [Dashboard]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.Guna2CustomGradientPanel2.ResumeLayout(False)
        Me.Guna2ShadowPanel13.ResumeLayout(False)
        Me.Guna2ShadowPanel13.PerformLayout()
        Me.Guna2ShadowPanel12.ResumeLayout(False)
        Me.Guna2ShadowPanel12.PerformLayout()
        Me.Guna2ShadowPanel5.ResumeLayout(False)
        Me.Guna2ShadowPanel5.PerformLayout()
        Me.Guna2ShadowPanel4.ResumeLayout(False)
        Me.Guna2ShadowPanel4.PerformLayout()
        Me.Guna2ShadowPanel3.ResumeLayout(False)
        Me.Guna2ShadowPanel3.PerformLayout()
        Me.Guna2ShadowPanel2.ResumeLayout(False)
        Me.Guna2ShadowPanel2.PerformLayout()
        Me.Guna2ShadowPanel1.ResumeLayout(False)
        Me.Guna2ShadowPanel1.PerformLayout()
        Me.Guna2CustomGradientPanel3.ResumeLayout(False)
        Me.Guna2CustomGradientPanel3.PerformLayout()
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2ShadowPanel8.ResumeLayout(False)
        CType(Me.businessReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel7.ResumeLayout(False)
        Me.Guna2CustomGradientPanel7.PerformLayout()
        Me.Guna2ShadowPanel7.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel6.ResumeLayout(False)
        Me.Guna2CustomGradientPanel6.PerformLayout()
        Me.Guna2ShadowPanel6.ResumeLayout(False)
        CType(Me.gv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel9.ResumeLayout(False)
        Me.Guna2CustomGradientPanel9.PerformLayout()
        CType(Me.DataGridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2ShadowPanel11.ResumeLayout(False)
        CType(Me.bank_details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel11.ResumeLayout(False)
        Me.Guna2CustomGradientPanel11.PerformLayout()
        Me.Guna2CustomGradientPanel10.ResumeLayout(False)
        Me.Guna2CustomGradientPanel10.PerformLayout()
        CType(Me.loanReport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2CustomGradientPanel8.ResumeLayout(False)
        Me.Guna2CustomGradientPanel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
