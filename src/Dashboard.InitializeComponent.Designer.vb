Partial Class Dashboard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dashboard))
        Dim CustomizableEdges5 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges6 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges7 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges8 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Dim CustomizableEdges9 As Guna.UI2.WinForms.Suite.CustomizableEdges = New Guna.UI2.WinForms.Suite.CustomizableEdges()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DashboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Test2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CapitalManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShareManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CompanyDirectorRegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ManageUsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberEntryValidationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewUnencumberedDipositToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternalMessagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.LogoutAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BranchMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegionMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StateMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlanMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RankMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommissionMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelationMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankMasterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ConfigurationMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TargetMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrizeMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DividendMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.MaturityMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterestMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberJoiningReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberDetailsReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberWiseSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.AssociateChainToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.MemberAssociateDownLineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberAssociateTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberAssociateRankPromotionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiveInactiveMemberAssociateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.IDcardPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExecutivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountOpeningEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountTransactionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountTransactionApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoInterestCalculationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoInterestPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountToAccountTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.AccountSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountReportAllCategoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.AccountPassbookPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvestmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvestmentEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenewalEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultirenewalEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiinvestmentMultirenewalEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvestmentInvestmentRenewalApproveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenewalPendingListBranchAssociateWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.SearchInvestmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusinessReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusinessReportPlanWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusinessReportSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.BusinessCertificateBondApproveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusinessCertificateBondPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpotCommissionPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CertificateBondDispatchTrackingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoansToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewApplicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.SingleLoanEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupLoanEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanRequisitionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanDisbursementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanEMIPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoanPaymentApprovalDisbursementReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanSearchMemberBranchWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanAccountLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssociateJoiningApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.InvestmentApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvestmentRenewalApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CertificateBondApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavingsAccountApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavingsAccountTransactionApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.LoanApprovalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaturityApprovalToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChequeBusinessApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherApprovalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoansDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankingDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PolicyDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmployeeDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalaryDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdminDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanApprovalModifyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.AccountRelatedEntryAndPaymentModifyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllPaymentModificationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllOtherKindsOfModificationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashBookBankBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountHeadCreationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpenditureGroupCreationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BudgetCreationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpenditureEntryRequisitionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpenditureEntryApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExpenditurePaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtherIncomeEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BudgetExpenditureRequisitionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BudgetExpenditureApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BudgetExpenditurePaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BudgetExpenditureReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BranchFundTransferToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BranchFundTransferApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrailBalanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutoCashBalanceSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CashSheetSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankDepositEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankWithdrawalEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BankAccountLedgerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncentiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaturityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaturityMasterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaturityRequisitionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaturityApprovalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.MaturityPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaturityPartPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaturityReinvestmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.MaturitySearchAllCategoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaturityReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JoiningAcknowledgementPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IDcardPrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BondAndCertificatePrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PassbookPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoucherPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CLDPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChequePrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemberAssociateReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusinessReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusinessReportPlanWiseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BusinessReportSummaryToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssociateSelfAndTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssociateTeamToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssociateCollectionReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BranchWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RankWiseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AccountReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavingsAccountReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoanReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncomeExpenditureReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CertificateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BondCertificatePrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BondCertificateDispatchReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChequeBusinessReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApprovalReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaymentReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InvestmentReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModificationReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TDSReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HRMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppControllerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationBannerSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.APIStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApplicationLoadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.ManageProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangePasswordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyActivityReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutAccountToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpSupportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SoftwareUpdateToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSupportTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseActivationStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupOnServerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadBackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupLogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.useridLBL = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Button1 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2ImageButton1 = New Guna.UI2.WinForms.Guna2ImageButton()
        Me.logintime = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel4 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.networklbl = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel1 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.gunaBTN2 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel12 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel11 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel10 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel9 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2Button2 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2HtmlLabel16 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel15 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel14 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel8 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel13 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel7 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.software_version = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.Guna2HtmlLabel5 = New Guna.UI2.WinForms.Guna2HtmlLabel()
        Me.MainMenu.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestToolStripMenuItem, Me.MasterToolStripMenuItem, Me.MemberToolStripMenuItem, Me.ShareToolStripMenuItem, Me.ExecutivesToolStripMenuItem, Me.BankingToolStripMenuItem, Me.InvestmentsToolStripMenuItem, Me.LoansToolStripMenuItem, Me.ApprovalToolStripMenuItem, Me.ModificationsToolStripMenuItem, Me.AccountsToolStripMenuItem, Me.IncentiveToolStripMenuItem, Me.MaturityToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.HRMToolStripMenuItem, Me.AppControllerToolStripMenuItem, Me.SMSToolStripMenuItem, Me.MoreToolStripMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(1350, 24)
        Me.MainMenu.TabIndex = 0
        Me.MainMenu.Text = "MenuStrip2"
        Me.MainMenu.Visible = False
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DashboardToolStripMenuItem, Me.Test2ToolStripMenuItem, Me.CapitalManagementToolStripMenuItem, Me.ShareManagementToolStripMenuItem, Me.BankMasterToolStripMenuItem, Me.CompanyDirectorRegisterToolStripMenuItem, Me.ToolStripSeparator4, Me.ManageUsersToolStripMenuItem, Me.MemberEntryValidationToolStripMenuItem, Me.NewUnencumberedDipositToolStripMenuItem, Me.InternalMessagesToolStripMenuItem, Me.ToolStripSeparator3, Me.LogoutAccountToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.TestToolStripMenuItem.Text = "Admin"
        '
        'DashboardToolStripMenuItem
        '
        Me.DashboardToolStripMenuItem.Name = "DashboardToolStripMenuItem"
        Me.DashboardToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.DashboardToolStripMenuItem.Text = "Dashboard"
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
        'NewUnencumberedDipositToolStripMenuItem
        '
        Me.NewUnencumberedDipositToolStripMenuItem.Name = "NewUnencumberedDipositToolStripMenuItem"
        Me.NewUnencumberedDipositToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.NewUnencumberedDipositToolStripMenuItem.Text = "New Unencumbered Diposit"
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
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BranchMasterToolStripMenuItem, Me.RegionMasterToolStripMenuItem, Me.StateMasterToolStripMenuItem, Me.PlanMasterToolStripMenuItem, Me.RankMasterToolStripMenuItem, Me.CommissionMasterToolStripMenuItem, Me.RelationMasterToolStripMenuItem, Me.BankMasterToolStripMenuItem1, Me.ToolStripSeparator8, Me.ConfigurationMasterToolStripMenuItem, Me.TargetMasterToolStripMenuItem, Me.PrizeMasterToolStripMenuItem, Me.VoucherMasterToolStripMenuItem, Me.AccountMasterToolStripMenuItem, Me.DividendMasterToolStripMenuItem, Me.ToolStripSeparator9, Me.MaturityMasterToolStripMenuItem, Me.LoanMasterToolStripMenuItem, Me.InterestMasterToolStripMenuItem})
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.MasterToolStripMenuItem.Text = "Master"
        '
        'BranchMasterToolStripMenuItem
        '
        Me.BranchMasterToolStripMenuItem.Name = "BranchMasterToolStripMenuItem"
        Me.BranchMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.BranchMasterToolStripMenuItem.Text = "Branch Master"
        '
        'RegionMasterToolStripMenuItem
        '
        Me.RegionMasterToolStripMenuItem.Name = "RegionMasterToolStripMenuItem"
        Me.RegionMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.RegionMasterToolStripMenuItem.Text = "Region Master"
        '
        'StateMasterToolStripMenuItem
        '
        Me.StateMasterToolStripMenuItem.Name = "StateMasterToolStripMenuItem"
        Me.StateMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.StateMasterToolStripMenuItem.Text = "State Master"
        '
        'PlanMasterToolStripMenuItem
        '
        Me.PlanMasterToolStripMenuItem.Name = "PlanMasterToolStripMenuItem"
        Me.PlanMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.PlanMasterToolStripMenuItem.Text = "Plan Master"
        '
        'RankMasterToolStripMenuItem
        '
        Me.RankMasterToolStripMenuItem.Name = "RankMasterToolStripMenuItem"
        Me.RankMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.RankMasterToolStripMenuItem.Text = "Rank Master"
        '
        'CommissionMasterToolStripMenuItem
        '
        Me.CommissionMasterToolStripMenuItem.Name = "CommissionMasterToolStripMenuItem"
        Me.CommissionMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CommissionMasterToolStripMenuItem.Text = "Commission Master"
        '
        'RelationMasterToolStripMenuItem
        '
        Me.RelationMasterToolStripMenuItem.Name = "RelationMasterToolStripMenuItem"
        Me.RelationMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.RelationMasterToolStripMenuItem.Text = "Relation Master"
        '
        'BankMasterToolStripMenuItem1
        '
        Me.BankMasterToolStripMenuItem1.Name = "BankMasterToolStripMenuItem1"
        Me.BankMasterToolStripMenuItem1.Size = New System.Drawing.Size(187, 22)
        Me.BankMasterToolStripMenuItem1.Text = "Bank Master"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(184, 6)
        '
        'ConfigurationMasterToolStripMenuItem
        '
        Me.ConfigurationMasterToolStripMenuItem.Name = "ConfigurationMasterToolStripMenuItem"
        Me.ConfigurationMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ConfigurationMasterToolStripMenuItem.Text = "Configuration Master"
        '
        'TargetMasterToolStripMenuItem
        '
        Me.TargetMasterToolStripMenuItem.Name = "TargetMasterToolStripMenuItem"
        Me.TargetMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.TargetMasterToolStripMenuItem.Text = "Target Master"
        '
        'PrizeMasterToolStripMenuItem
        '
        Me.PrizeMasterToolStripMenuItem.Name = "PrizeMasterToolStripMenuItem"
        Me.PrizeMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.PrizeMasterToolStripMenuItem.Text = "Prize Master"
        '
        'VoucherMasterToolStripMenuItem
        '
        Me.VoucherMasterToolStripMenuItem.Name = "VoucherMasterToolStripMenuItem"
        Me.VoucherMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.VoucherMasterToolStripMenuItem.Text = "Voucher Master"
        '
        'AccountMasterToolStripMenuItem
        '
        Me.AccountMasterToolStripMenuItem.Name = "AccountMasterToolStripMenuItem"
        Me.AccountMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AccountMasterToolStripMenuItem.Text = "Account Master"
        '
        'DividendMasterToolStripMenuItem
        '
        Me.DividendMasterToolStripMenuItem.Name = "DividendMasterToolStripMenuItem"
        Me.DividendMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.DividendMasterToolStripMenuItem.Text = "Dividend Master"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(184, 6)
        '
        'MaturityMasterToolStripMenuItem
        '
        Me.MaturityMasterToolStripMenuItem.Name = "MaturityMasterToolStripMenuItem"
        Me.MaturityMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.MaturityMasterToolStripMenuItem.Text = "Maturity Master"
        '
        'LoanMasterToolStripMenuItem
        '
        Me.LoanMasterToolStripMenuItem.Name = "LoanMasterToolStripMenuItem"
        Me.LoanMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.LoanMasterToolStripMenuItem.Text = "Loan Master"
        '
        'InterestMasterToolStripMenuItem
        '
        Me.InterestMasterToolStripMenuItem.Name = "InterestMasterToolStripMenuItem"
        Me.InterestMasterToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.InterestMasterToolStripMenuItem.Text = "Interest Master"
        '
        'MemberToolStripMenuItem
        '
        Me.MemberToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MemberEntryToolStripMenuItem, Me.MemberSearchToolStripMenuItem, Me.MemberJoiningReportToolStripMenuItem, Me.MemberDetailsReportToolStripMenuItem, Me.MemberWiseSearchToolStripMenuItem, Me.ToolStripSeparator6, Me.AssociateChainToolStripMenuItem, Me.ToolStripSeparator7, Me.MemberAssociateDownLineToolStripMenuItem, Me.MemberAssociateTransferToolStripMenuItem, Me.MemberAssociateRankPromotionToolStripMenuItem, Me.ActiveInactiveMemberAssociateToolStripMenuItem, Me.ToolStripSeparator2, Me.IDcardPrintToolStripMenuItem})
        Me.MemberToolStripMenuItem.Name = "MemberToolStripMenuItem"
        Me.MemberToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.MemberToolStripMenuItem.Text = "Member"
        '
        'MemberEntryToolStripMenuItem
        '
        Me.MemberEntryToolStripMenuItem.Name = "MemberEntryToolStripMenuItem"
        Me.MemberEntryToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.MemberEntryToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.MemberEntryToolStripMenuItem.Text = "Member Entry &"
        '
        'MemberSearchToolStripMenuItem
        '
        Me.MemberSearchToolStripMenuItem.Name = "MemberSearchToolStripMenuItem"
        Me.MemberSearchToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.MemberSearchToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.MemberSearchToolStripMenuItem.Text = "Member Search"
        '
        'MemberJoiningReportToolStripMenuItem
        '
        Me.MemberJoiningReportToolStripMenuItem.Name = "MemberJoiningReportToolStripMenuItem"
        Me.MemberJoiningReportToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.MemberJoiningReportToolStripMenuItem.Text = "Member Joining Report"
        '
        'MemberDetailsReportToolStripMenuItem
        '
        Me.MemberDetailsReportToolStripMenuItem.Name = "MemberDetailsReportToolStripMenuItem"
        Me.MemberDetailsReportToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.MemberDetailsReportToolStripMenuItem.Text = "Member Details Report"
        '
        'MemberWiseSearchToolStripMenuItem
        '
        Me.MemberWiseSearchToolStripMenuItem.Name = "MemberWiseSearchToolStripMenuItem"
        Me.MemberWiseSearchToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.MemberWiseSearchToolStripMenuItem.Text = "Member Wise Search"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(280, 6)
        '
        'AssociateChainToolStripMenuItem
        '
        Me.AssociateChainToolStripMenuItem.Name = "AssociateChainToolStripMenuItem"
        Me.AssociateChainToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.AssociateChainToolStripMenuItem.Text = "Associate Chain"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(280, 6)
        '
        'MemberAssociateDownLineToolStripMenuItem
        '
        Me.MemberAssociateDownLineToolStripMenuItem.Name = "MemberAssociateDownLineToolStripMenuItem"
        Me.MemberAssociateDownLineToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.MemberAssociateDownLineToolStripMenuItem.Text = "Member / Associate Down line"
        '
        'MemberAssociateTransferToolStripMenuItem
        '
        Me.MemberAssociateTransferToolStripMenuItem.Name = "MemberAssociateTransferToolStripMenuItem"
        Me.MemberAssociateTransferToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.MemberAssociateTransferToolStripMenuItem.Text = "Member / Associate Transfer"
        '
        'MemberAssociateRankPromotionToolStripMenuItem
        '
        Me.MemberAssociateRankPromotionToolStripMenuItem.Name = "MemberAssociateRankPromotionToolStripMenuItem"
        Me.MemberAssociateRankPromotionToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.MemberAssociateRankPromotionToolStripMenuItem.Text = "Member / Associate Rank Promotion"
        '
        'ActiveInactiveMemberAssociateToolStripMenuItem
        '
        Me.ActiveInactiveMemberAssociateToolStripMenuItem.Name = "ActiveInactiveMemberAssociateToolStripMenuItem"
        Me.ActiveInactiveMemberAssociateToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.ActiveInactiveMemberAssociateToolStripMenuItem.Text = "Active and Inactive Member / Associate"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(280, 6)
        '
        'IDcardPrintToolStripMenuItem
        '
        Me.IDcardPrintToolStripMenuItem.Name = "IDcardPrintToolStripMenuItem"
        Me.IDcardPrintToolStripMenuItem.Size = New System.Drawing.Size(283, 22)
        Me.IDcardPrintToolStripMenuItem.Text = "ID-card Print"
        '
        'ShareToolStripMenuItem
        '
        Me.ShareToolStripMenuItem.Name = "ShareToolStripMenuItem"
        Me.ShareToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ShareToolStripMenuItem.Text = "Share"
        '
        'ExecutivesToolStripMenuItem
        '
        Me.ExecutivesToolStripMenuItem.Name = "ExecutivesToolStripMenuItem"
        Me.ExecutivesToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.ExecutivesToolStripMenuItem.Text = "Executives"
        '
        'BankingToolStripMenuItem
        '
        Me.BankingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AccountOpeningEntryToolStripMenuItem, Me.AccountApprovalToolStripMenuItem, Me.AccountTransactionToolStripMenuItem, Me.AccountTransactionApprovalToolStripMenuItem, Me.AutoInterestCalculationToolStripMenuItem, Me.AutoInterestPaymentToolStripMenuItem, Me.AccountToAccountTransferToolStripMenuItem, Me.ToolStripSeparator13, Me.AccountSearchToolStripMenuItem, Me.AccountLedgerToolStripMenuItem, Me.AccountReportAllCategoriesToolStripMenuItem, Me.ToolStripSeparator12, Me.AccountPassbookPrintToolStripMenuItem})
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
        'AccountApprovalToolStripMenuItem
        '
        Me.AccountApprovalToolStripMenuItem.Name = "AccountApprovalToolStripMenuItem"
        Me.AccountApprovalToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountApprovalToolStripMenuItem.Text = "Account Approval"
        '
        'AccountTransactionToolStripMenuItem
        '
        Me.AccountTransactionToolStripMenuItem.Name = "AccountTransactionToolStripMenuItem"
        Me.AccountTransactionToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountTransactionToolStripMenuItem.Text = "Account Transaction"
        '
        'AccountTransactionApprovalToolStripMenuItem
        '
        Me.AccountTransactionApprovalToolStripMenuItem.Name = "AccountTransactionApprovalToolStripMenuItem"
        Me.AccountTransactionApprovalToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountTransactionApprovalToolStripMenuItem.Text = "Account Transaction Approval"
        '
        'AutoInterestCalculationToolStripMenuItem
        '
        Me.AutoInterestCalculationToolStripMenuItem.Name = "AutoInterestCalculationToolStripMenuItem"
        Me.AutoInterestCalculationToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AutoInterestCalculationToolStripMenuItem.Text = "Auto Interest Calculation"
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
        'AccountReportAllCategoriesToolStripMenuItem
        '
        Me.AccountReportAllCategoriesToolStripMenuItem.Name = "AccountReportAllCategoriesToolStripMenuItem"
        Me.AccountReportAllCategoriesToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.AccountReportAllCategoriesToolStripMenuItem.Text = "Account Report (All Categories)"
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
        'InvestmentsToolStripMenuItem
        '
        Me.InvestmentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InvestmentEntryToolStripMenuItem, Me.RenewalEntryToolStripMenuItem, Me.MultirenewalEntryToolStripMenuItem, Me.MultiinvestmentMultirenewalEntryToolStripMenuItem, Me.InvestmentInvestmentRenewalApproveToolStripMenuItem, Me.RenewalPendingListBranchAssociateWiseToolStripMenuItem, Me.ToolStripSeparator10, Me.SearchInvestmentToolStripMenuItem, Me.BusinessReportToolStripMenuItem, Me.BusinessReportPlanWiseToolStripMenuItem, Me.BusinessReportSummaryToolStripMenuItem, Me.ToolStripSeparator11, Me.BusinessCertificateBondApproveToolStripMenuItem, Me.BusinessCertificateBondPrintToolStripMenuItem, Me.SpotCommissionPaymentToolStripMenuItem, Me.CertificateBondDispatchTrackingToolStripMenuItem})
        Me.InvestmentsToolStripMenuItem.Name = "InvestmentsToolStripMenuItem"
        Me.InvestmentsToolStripMenuItem.Size = New System.Drawing.Size(83, 20)
        Me.InvestmentsToolStripMenuItem.Text = "Investments"
        '
        'InvestmentEntryToolStripMenuItem
        '
        Me.InvestmentEntryToolStripMenuItem.Name = "InvestmentEntryToolStripMenuItem"
        Me.InvestmentEntryToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.InvestmentEntryToolStripMenuItem.Text = "Investment Entry"
        '
        'RenewalEntryToolStripMenuItem
        '
        Me.RenewalEntryToolStripMenuItem.Name = "RenewalEntryToolStripMenuItem"
        Me.RenewalEntryToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.RenewalEntryToolStripMenuItem.Text = "Renewal Entry"
        '
        'MultirenewalEntryToolStripMenuItem
        '
        Me.MultirenewalEntryToolStripMenuItem.Name = "MultirenewalEntryToolStripMenuItem"
        Me.MultirenewalEntryToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.MultirenewalEntryToolStripMenuItem.Text = "Multi-renewal Entry"
        '
        'MultiinvestmentMultirenewalEntryToolStripMenuItem
        '
        Me.MultiinvestmentMultirenewalEntryToolStripMenuItem.Name = "MultiinvestmentMultirenewalEntryToolStripMenuItem"
        Me.MultiinvestmentMultirenewalEntryToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.MultiinvestmentMultirenewalEntryToolStripMenuItem.Text = "Multi-investment Multi-renewal Entry"
        '
        'InvestmentInvestmentRenewalApproveToolStripMenuItem
        '
        Me.InvestmentInvestmentRenewalApproveToolStripMenuItem.Name = "InvestmentInvestmentRenewalApproveToolStripMenuItem"
        Me.InvestmentInvestmentRenewalApproveToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.InvestmentInvestmentRenewalApproveToolStripMenuItem.Text = "Investment / Investment Renewal Approve"
        '
        'RenewalPendingListBranchAssociateWiseToolStripMenuItem
        '
        Me.RenewalPendingListBranchAssociateWiseToolStripMenuItem.Name = "RenewalPendingListBranchAssociateWiseToolStripMenuItem"
        Me.RenewalPendingListBranchAssociateWiseToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.RenewalPendingListBranchAssociateWiseToolStripMenuItem.Text = "Renewal Pending List Branch / Associate Wise"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(312, 6)
        '
        'SearchInvestmentToolStripMenuItem
        '
        Me.SearchInvestmentToolStripMenuItem.Name = "SearchInvestmentToolStripMenuItem"
        Me.SearchInvestmentToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.SearchInvestmentToolStripMenuItem.Text = "Search Investment"
        '
        'BusinessReportToolStripMenuItem
        '
        Me.BusinessReportToolStripMenuItem.Name = "BusinessReportToolStripMenuItem"
        Me.BusinessReportToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.BusinessReportToolStripMenuItem.Text = "Business Report"
        '
        'BusinessReportPlanWiseToolStripMenuItem
        '
        Me.BusinessReportPlanWiseToolStripMenuItem.Name = "BusinessReportPlanWiseToolStripMenuItem"
        Me.BusinessReportPlanWiseToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.BusinessReportPlanWiseToolStripMenuItem.Text = "Business Report Plan Wise"
        '
        'BusinessReportSummaryToolStripMenuItem
        '
        Me.BusinessReportSummaryToolStripMenuItem.Name = "BusinessReportSummaryToolStripMenuItem"
        Me.BusinessReportSummaryToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.BusinessReportSummaryToolStripMenuItem.Text = "Business Report Summary"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(312, 6)
        '
        'BusinessCertificateBondApproveToolStripMenuItem
        '
        Me.BusinessCertificateBondApproveToolStripMenuItem.Name = "BusinessCertificateBondApproveToolStripMenuItem"
        Me.BusinessCertificateBondApproveToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.BusinessCertificateBondApproveToolStripMenuItem.Text = "Business Certificate / Bond Approve"
        '
        'BusinessCertificateBondPrintToolStripMenuItem
        '
        Me.BusinessCertificateBondPrintToolStripMenuItem.Name = "BusinessCertificateBondPrintToolStripMenuItem"
        Me.BusinessCertificateBondPrintToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.BusinessCertificateBondPrintToolStripMenuItem.Text = "Business Certificate / Bond Print"
        '
        'SpotCommissionPaymentToolStripMenuItem
        '
        Me.SpotCommissionPaymentToolStripMenuItem.Name = "SpotCommissionPaymentToolStripMenuItem"
        Me.SpotCommissionPaymentToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.SpotCommissionPaymentToolStripMenuItem.Text = "Spot Commission Payment"
        '
        'CertificateBondDispatchTrackingToolStripMenuItem
        '
        Me.CertificateBondDispatchTrackingToolStripMenuItem.Name = "CertificateBondDispatchTrackingToolStripMenuItem"
        Me.CertificateBondDispatchTrackingToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
        Me.CertificateBondDispatchTrackingToolStripMenuItem.Text = "Certificate / Bond Dispatch Tracking"
        '
        'LoansToolStripMenuItem
        '
        Me.LoansToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewApplicationToolStripMenuItem, Me.ApplicationHistoryToolStripMenuItem, Me.ToolStripSeparator14, Me.SingleLoanEntryToolStripMenuItem, Me.GroupLoanEntryToolStripMenuItem, Me.LoanRequisitionToolStripMenuItem, Me.LoanApprovalToolStripMenuItem, Me.LoanDisbursementToolStripMenuItem, Me.LoanEMIPaymentToolStripMenuItem, Me.ToolStripSeparator15, Me.LoanPaymentApprovalDisbursementReportToolStripMenuItem, Me.LoanSearchMemberBranchWiseToolStripMenuItem, Me.LoanAccountLedgerToolStripMenuItem})
        Me.LoansToolStripMenuItem.Name = "LoansToolStripMenuItem"
        Me.LoansToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.LoansToolStripMenuItem.Text = "Loans"
        '
        'NewApplicationToolStripMenuItem
        '
        Me.NewApplicationToolStripMenuItem.Name = "NewApplicationToolStripMenuItem"
        Me.NewApplicationToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.NewApplicationToolStripMenuItem.Text = "Loan Master"
        '
        'ApplicationHistoryToolStripMenuItem
        '
        Me.ApplicationHistoryToolStripMenuItem.Name = "ApplicationHistoryToolStripMenuItem"
        Me.ApplicationHistoryToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.ApplicationHistoryToolStripMenuItem.Text = "Loan Group Master"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(328, 6)
        '
        'SingleLoanEntryToolStripMenuItem
        '
        Me.SingleLoanEntryToolStripMenuItem.Name = "SingleLoanEntryToolStripMenuItem"
        Me.SingleLoanEntryToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.SingleLoanEntryToolStripMenuItem.Text = "Single Loan Entry"
        '
        'GroupLoanEntryToolStripMenuItem
        '
        Me.GroupLoanEntryToolStripMenuItem.Name = "GroupLoanEntryToolStripMenuItem"
        Me.GroupLoanEntryToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.GroupLoanEntryToolStripMenuItem.Text = "Group Loan Entry"
        '
        'LoanRequisitionToolStripMenuItem
        '
        Me.LoanRequisitionToolStripMenuItem.Name = "LoanRequisitionToolStripMenuItem"
        Me.LoanRequisitionToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.LoanRequisitionToolStripMenuItem.Text = "Loan Requisition"
        '
        'LoanApprovalToolStripMenuItem
        '
        Me.LoanApprovalToolStripMenuItem.Name = "LoanApprovalToolStripMenuItem"
        Me.LoanApprovalToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.LoanApprovalToolStripMenuItem.Text = "Loan Approval"
        '
        'LoanDisbursementToolStripMenuItem
        '
        Me.LoanDisbursementToolStripMenuItem.Name = "LoanDisbursementToolStripMenuItem"
        Me.LoanDisbursementToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.LoanDisbursementToolStripMenuItem.Text = "Loan Disbursement"
        '
        'LoanEMIPaymentToolStripMenuItem
        '
        Me.LoanEMIPaymentToolStripMenuItem.Name = "LoanEMIPaymentToolStripMenuItem"
        Me.LoanEMIPaymentToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.LoanEMIPaymentToolStripMenuItem.Text = "Loan EMI Payment"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(328, 6)
        '
        'LoanPaymentApprovalDisbursementReportToolStripMenuItem
        '
        Me.LoanPaymentApprovalDisbursementReportToolStripMenuItem.Name = "LoanPaymentApprovalDisbursementReportToolStripMenuItem"
        Me.LoanPaymentApprovalDisbursementReportToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.LoanPaymentApprovalDisbursementReportToolStripMenuItem.Text = "Loan Payment / Approval / Disbursement Report"
        '
        'LoanSearchMemberBranchWiseToolStripMenuItem
        '
        Me.LoanSearchMemberBranchWiseToolStripMenuItem.Name = "LoanSearchMemberBranchWiseToolStripMenuItem"
        Me.LoanSearchMemberBranchWiseToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.LoanSearchMemberBranchWiseToolStripMenuItem.Text = "Loan Search Member / Branch Wise"
        '
        'LoanAccountLedgerToolStripMenuItem
        '
        Me.LoanAccountLedgerToolStripMenuItem.Name = "LoanAccountLedgerToolStripMenuItem"
        Me.LoanAccountLedgerToolStripMenuItem.Size = New System.Drawing.Size(331, 22)
        Me.LoanAccountLedgerToolStripMenuItem.Text = "Loan Account Ledger"
        '
        'ApprovalToolStripMenuItem
        '
        Me.ApprovalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmployeeToolStripMenuItem, Me.AssociateJoiningApprovalToolStripMenuItem, Me.ToolStripSeparator19, Me.InvestmentApprovalToolStripMenuItem, Me.InvestmentRenewalApprovalToolStripMenuItem, Me.CertificateBondApprovalToolStripMenuItem, Me.SavingsAccountApprovalToolStripMenuItem, Me.SavingsAccountTransactionApprovalToolStripMenuItem, Me.ToolStripSeparator18, Me.LoanApprovalToolStripMenuItem1, Me.MaturityApprovalToolStripMenuItem1, Me.PaymentApprovalToolStripMenuItem, Me.ChequeBusinessApprovalToolStripMenuItem, Me.OtherApprovalsToolStripMenuItem})
        Me.ApprovalToolStripMenuItem.Name = "ApprovalToolStripMenuItem"
        Me.ApprovalToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.ApprovalToolStripMenuItem.Text = "Approval"
        '
        'EmployeeToolStripMenuItem
        '
        Me.EmployeeToolStripMenuItem.Name = "EmployeeToolStripMenuItem"
        Me.EmployeeToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.EmployeeToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.EmployeeToolStripMenuItem.Text = "Member Joining Approval"
        '
        'AssociateJoiningApprovalToolStripMenuItem
        '
        Me.AssociateJoiningApprovalToolStripMenuItem.Name = "AssociateJoiningApprovalToolStripMenuItem"
        Me.AssociateJoiningApprovalToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AssociateJoiningApprovalToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.AssociateJoiningApprovalToolStripMenuItem.Text = "Associate Joining Approval"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(289, 6)
        '
        'InvestmentApprovalToolStripMenuItem
        '
        Me.InvestmentApprovalToolStripMenuItem.Name = "InvestmentApprovalToolStripMenuItem"
        Me.InvestmentApprovalToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.InvestmentApprovalToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.InvestmentApprovalToolStripMenuItem.Text = "Investment Approval"
        '
        'InvestmentRenewalApprovalToolStripMenuItem
        '
        Me.InvestmentRenewalApprovalToolStripMenuItem.Name = "InvestmentRenewalApprovalToolStripMenuItem"
        Me.InvestmentRenewalApprovalToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.InvestmentRenewalApprovalToolStripMenuItem.Text = "Investment Renewal Approval"
        '
        'CertificateBondApprovalToolStripMenuItem
        '
        Me.CertificateBondApprovalToolStripMenuItem.Name = "CertificateBondApprovalToolStripMenuItem"
        Me.CertificateBondApprovalToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CertificateBondApprovalToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.CertificateBondApprovalToolStripMenuItem.Text = "Certificate / Bond Approval"
        '
        'SavingsAccountApprovalToolStripMenuItem
        '
        Me.SavingsAccountApprovalToolStripMenuItem.Name = "SavingsAccountApprovalToolStripMenuItem"
        Me.SavingsAccountApprovalToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.SavingsAccountApprovalToolStripMenuItem.Text = "Savings Account Approval"
        '
        'SavingsAccountTransactionApprovalToolStripMenuItem
        '
        Me.SavingsAccountTransactionApprovalToolStripMenuItem.Name = "SavingsAccountTransactionApprovalToolStripMenuItem"
        Me.SavingsAccountTransactionApprovalToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.SavingsAccountTransactionApprovalToolStripMenuItem.Text = "Savings Account Transaction Approval"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(289, 6)
        '
        'LoanApprovalToolStripMenuItem1
        '
        Me.LoanApprovalToolStripMenuItem1.Name = "LoanApprovalToolStripMenuItem1"
        Me.LoanApprovalToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LoanApprovalToolStripMenuItem1.Size = New System.Drawing.Size(292, 22)
        Me.LoanApprovalToolStripMenuItem1.Text = "Loan Approval"
        '
        'MaturityApprovalToolStripMenuItem1
        '
        Me.MaturityApprovalToolStripMenuItem1.Name = "MaturityApprovalToolStripMenuItem1"
        Me.MaturityApprovalToolStripMenuItem1.Size = New System.Drawing.Size(292, 22)
        Me.MaturityApprovalToolStripMenuItem1.Text = "Maturity Approval"
        '
        'PaymentApprovalToolStripMenuItem
        '
        Me.PaymentApprovalToolStripMenuItem.Name = "PaymentApprovalToolStripMenuItem"
        Me.PaymentApprovalToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PaymentApprovalToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.PaymentApprovalToolStripMenuItem.Text = "Payment Approval"
        '
        'ChequeBusinessApprovalToolStripMenuItem
        '
        Me.ChequeBusinessApprovalToolStripMenuItem.Name = "ChequeBusinessApprovalToolStripMenuItem"
        Me.ChequeBusinessApprovalToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.ChequeBusinessApprovalToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.ChequeBusinessApprovalToolStripMenuItem.Text = "Cheque Business Approval"
        '
        'OtherApprovalsToolStripMenuItem
        '
        Me.OtherApprovalsToolStripMenuItem.Name = "OtherApprovalsToolStripMenuItem"
        Me.OtherApprovalsToolStripMenuItem.Size = New System.Drawing.Size(292, 22)
        Me.OtherApprovalsToolStripMenuItem.Text = "Other Approvals"
        '
        'ModificationsToolStripMenuItem
        '
        Me.ModificationsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MemberDataToolStripMenuItem, Me.LoansDataToolStripMenuItem, Me.BankingDataToolStripMenuItem, Me.ToolStripSeparator1, Me.PolicyDataToolStripMenuItem, Me.EmployeeDataToolStripMenuItem, Me.SalaryDataToolStripMenuItem, Me.AdminDataToolStripMenuItem, Me.LoanApprovalModifyToolStripMenuItem, Me.ToolStripSeparator20, Me.AccountRelatedEntryAndPaymentModifyToolStripMenuItem, Me.AllPaymentModificationToolStripMenuItem, Me.AllOtherKindsOfModificationToolStripMenuItem})
        Me.ModificationsToolStripMenuItem.Name = "ModificationsToolStripMenuItem"
        Me.ModificationsToolStripMenuItem.Size = New System.Drawing.Size(92, 20)
        Me.ModificationsToolStripMenuItem.Text = "Modifications"
        '
        'MemberDataToolStripMenuItem
        '
        Me.MemberDataToolStripMenuItem.Name = "MemberDataToolStripMenuItem"
        Me.MemberDataToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.MemberDataToolStripMenuItem.Text = "Member Modify"
        '
        'LoansDataToolStripMenuItem
        '
        Me.LoansDataToolStripMenuItem.Name = "LoansDataToolStripMenuItem"
        Me.LoansDataToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.LoansDataToolStripMenuItem.Text = "Associate Modify"
        '
        'BankingDataToolStripMenuItem
        '
        Me.BankingDataToolStripMenuItem.Name = "BankingDataToolStripMenuItem"
        Me.BankingDataToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.BankingDataToolStripMenuItem.Text = "Investment Modify"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(302, 6)
        '
        'PolicyDataToolStripMenuItem
        '
        Me.PolicyDataToolStripMenuItem.Name = "PolicyDataToolStripMenuItem"
        Me.PolicyDataToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.PolicyDataToolStripMenuItem.Text = "Investment Renewal Modify"
        '
        'EmployeeDataToolStripMenuItem
        '
        Me.EmployeeDataToolStripMenuItem.Name = "EmployeeDataToolStripMenuItem"
        Me.EmployeeDataToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.EmployeeDataToolStripMenuItem.Text = "Savings Account Modify"
        '
        'SalaryDataToolStripMenuItem
        '
        Me.SalaryDataToolStripMenuItem.Name = "SalaryDataToolStripMenuItem"
        Me.SalaryDataToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.SalaryDataToolStripMenuItem.Text = "Savings Account Transaction Modify"
        '
        'AdminDataToolStripMenuItem
        '
        Me.AdminDataToolStripMenuItem.Name = "AdminDataToolStripMenuItem"
        Me.AdminDataToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.AdminDataToolStripMenuItem.Text = "Loan Modify"
        '
        'LoanApprovalModifyToolStripMenuItem
        '
        Me.LoanApprovalModifyToolStripMenuItem.Name = "LoanApprovalModifyToolStripMenuItem"
        Me.LoanApprovalModifyToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.LoanApprovalModifyToolStripMenuItem.Text = "Loan Approval Modify"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(302, 6)
        '
        'AccountRelatedEntryAndPaymentModifyToolStripMenuItem
        '
        Me.AccountRelatedEntryAndPaymentModifyToolStripMenuItem.Name = "AccountRelatedEntryAndPaymentModifyToolStripMenuItem"
        Me.AccountRelatedEntryAndPaymentModifyToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.AccountRelatedEntryAndPaymentModifyToolStripMenuItem.Text = "Account Related Entry and Payment Modify"
        '
        'AllPaymentModificationToolStripMenuItem
        '
        Me.AllPaymentModificationToolStripMenuItem.Name = "AllPaymentModificationToolStripMenuItem"
        Me.AllPaymentModificationToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.AllPaymentModificationToolStripMenuItem.Text = "All Payment Modification"
        '
        'AllOtherKindsOfModificationToolStripMenuItem
        '
        Me.AllOtherKindsOfModificationToolStripMenuItem.Name = "AllOtherKindsOfModificationToolStripMenuItem"
        Me.AllOtherKindsOfModificationToolStripMenuItem.Size = New System.Drawing.Size(305, 22)
        Me.AllOtherKindsOfModificationToolStripMenuItem.Text = "All other kinds of Modification"
        '
        'AccountsToolStripMenuItem
        '
        Me.AccountsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CashBookBankBookToolStripMenuItem, Me.AccountHeadCreationToolStripMenuItem, Me.ExpenditureGroupCreationToolStripMenuItem, Me.BudgetCreationToolStripMenuItem, Me.ExpenditureEntryRequisitionToolStripMenuItem, Me.ExpenditureEntryApprovalToolStripMenuItem, Me.ExpenditurePaymentToolStripMenuItem, Me.OtherIncomeEntryToolStripMenuItem, Me.BudgetExpenditureRequisitionToolStripMenuItem, Me.BudgetExpenditureApprovalToolStripMenuItem, Me.BudgetExpenditurePaymentToolStripMenuItem, Me.BudgetExpenditureReportToolStripMenuItem, Me.BranchFundTransferToolStripMenuItem, Me.BranchFundTransferApprovalToolStripMenuItem, Me.TrailBalanceToolStripMenuItem, Me.AutoCashBalanceSheetToolStripMenuItem, Me.CashSheetSummaryToolStripMenuItem, Me.BankDepositEntryToolStripMenuItem, Me.BankWithdrawalEntryToolStripMenuItem, Me.BankAccountLedgerToolStripMenuItem})
        Me.AccountsToolStripMenuItem.Name = "AccountsToolStripMenuItem"
        Me.AccountsToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.AccountsToolStripMenuItem.Text = "Accounts"
        '
        'CashBookBankBookToolStripMenuItem
        '
        Me.CashBookBankBookToolStripMenuItem.Name = "CashBookBankBookToolStripMenuItem"
        Me.CashBookBankBookToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CashBookBankBookToolStripMenuItem.Text = "Cash Book / Bank Book"
        '
        'AccountHeadCreationToolStripMenuItem
        '
        Me.AccountHeadCreationToolStripMenuItem.Name = "AccountHeadCreationToolStripMenuItem"
        Me.AccountHeadCreationToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.AccountHeadCreationToolStripMenuItem.Text = "Account Head Creation"
        '
        'ExpenditureGroupCreationToolStripMenuItem
        '
        Me.ExpenditureGroupCreationToolStripMenuItem.Name = "ExpenditureGroupCreationToolStripMenuItem"
        Me.ExpenditureGroupCreationToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ExpenditureGroupCreationToolStripMenuItem.Text = "Expenditure Group Creation"
        '
        'BudgetCreationToolStripMenuItem
        '
        Me.BudgetCreationToolStripMenuItem.Name = "BudgetCreationToolStripMenuItem"
        Me.BudgetCreationToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BudgetCreationToolStripMenuItem.Text = "Budget Creation"
        '
        'ExpenditureEntryRequisitionToolStripMenuItem
        '
        Me.ExpenditureEntryRequisitionToolStripMenuItem.Name = "ExpenditureEntryRequisitionToolStripMenuItem"
        Me.ExpenditureEntryRequisitionToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ExpenditureEntryRequisitionToolStripMenuItem.Text = "Expenditure Entry Requisition"
        '
        'ExpenditureEntryApprovalToolStripMenuItem
        '
        Me.ExpenditureEntryApprovalToolStripMenuItem.Name = "ExpenditureEntryApprovalToolStripMenuItem"
        Me.ExpenditureEntryApprovalToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ExpenditureEntryApprovalToolStripMenuItem.Text = "Expenditure Entry Approval"
        '
        'ExpenditurePaymentToolStripMenuItem
        '
        Me.ExpenditurePaymentToolStripMenuItem.Name = "ExpenditurePaymentToolStripMenuItem"
        Me.ExpenditurePaymentToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.ExpenditurePaymentToolStripMenuItem.Text = "Expenditure payment"
        '
        'OtherIncomeEntryToolStripMenuItem
        '
        Me.OtherIncomeEntryToolStripMenuItem.Name = "OtherIncomeEntryToolStripMenuItem"
        Me.OtherIncomeEntryToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.OtherIncomeEntryToolStripMenuItem.Text = "Other Income Entry"
        '
        'BudgetExpenditureRequisitionToolStripMenuItem
        '
        Me.BudgetExpenditureRequisitionToolStripMenuItem.Name = "BudgetExpenditureRequisitionToolStripMenuItem"
        Me.BudgetExpenditureRequisitionToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BudgetExpenditureRequisitionToolStripMenuItem.Text = "Budget Expenditure Requisition"
        '
        'BudgetExpenditureApprovalToolStripMenuItem
        '
        Me.BudgetExpenditureApprovalToolStripMenuItem.Name = "BudgetExpenditureApprovalToolStripMenuItem"
        Me.BudgetExpenditureApprovalToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BudgetExpenditureApprovalToolStripMenuItem.Text = "Budget Expenditure Approval"
        '
        'BudgetExpenditurePaymentToolStripMenuItem
        '
        Me.BudgetExpenditurePaymentToolStripMenuItem.Name = "BudgetExpenditurePaymentToolStripMenuItem"
        Me.BudgetExpenditurePaymentToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BudgetExpenditurePaymentToolStripMenuItem.Text = "Budget Expenditure Payment"
        '
        'BudgetExpenditureReportToolStripMenuItem
        '
        Me.BudgetExpenditureReportToolStripMenuItem.Name = "BudgetExpenditureReportToolStripMenuItem"
        Me.BudgetExpenditureReportToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BudgetExpenditureReportToolStripMenuItem.Text = "Budget Expenditure Report"
        '
        'BranchFundTransferToolStripMenuItem
        '
        Me.BranchFundTransferToolStripMenuItem.Name = "BranchFundTransferToolStripMenuItem"
        Me.BranchFundTransferToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BranchFundTransferToolStripMenuItem.Text = "Branch Fund Transfer"
        '
        'BranchFundTransferApprovalToolStripMenuItem
        '
        Me.BranchFundTransferApprovalToolStripMenuItem.Name = "BranchFundTransferApprovalToolStripMenuItem"
        Me.BranchFundTransferApprovalToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BranchFundTransferApprovalToolStripMenuItem.Text = "Branch Fund Transfer Approval"
        '
        'TrailBalanceToolStripMenuItem
        '
        Me.TrailBalanceToolStripMenuItem.Name = "TrailBalanceToolStripMenuItem"
        Me.TrailBalanceToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.TrailBalanceToolStripMenuItem.Text = "Trail Balance"
        '
        'AutoCashBalanceSheetToolStripMenuItem
        '
        Me.AutoCashBalanceSheetToolStripMenuItem.Name = "AutoCashBalanceSheetToolStripMenuItem"
        Me.AutoCashBalanceSheetToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.AutoCashBalanceSheetToolStripMenuItem.Text = "Auto Cash / Balance Sheet"
        '
        'CashSheetSummaryToolStripMenuItem
        '
        Me.CashSheetSummaryToolStripMenuItem.Name = "CashSheetSummaryToolStripMenuItem"
        Me.CashSheetSummaryToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.CashSheetSummaryToolStripMenuItem.Text = "Cash Sheet Summary"
        '
        'BankDepositEntryToolStripMenuItem
        '
        Me.BankDepositEntryToolStripMenuItem.Name = "BankDepositEntryToolStripMenuItem"
        Me.BankDepositEntryToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BankDepositEntryToolStripMenuItem.Text = "Bank Deposit Entry"
        '
        'BankWithdrawalEntryToolStripMenuItem
        '
        Me.BankWithdrawalEntryToolStripMenuItem.Name = "BankWithdrawalEntryToolStripMenuItem"
        Me.BankWithdrawalEntryToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BankWithdrawalEntryToolStripMenuItem.Text = "Bank Withdrawal Entry"
        '
        'BankAccountLedgerToolStripMenuItem
        '
        Me.BankAccountLedgerToolStripMenuItem.Name = "BankAccountLedgerToolStripMenuItem"
        Me.BankAccountLedgerToolStripMenuItem.Size = New System.Drawing.Size(240, 22)
        Me.BankAccountLedgerToolStripMenuItem.Text = "Bank Account Ledger"
        '
        'IncentiveToolStripMenuItem
        '
        Me.IncentiveToolStripMenuItem.Name = "IncentiveToolStripMenuItem"
        Me.IncentiveToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.IncentiveToolStripMenuItem.Text = "Incentive"
        '
        'MaturityToolStripMenuItem
        '
        Me.MaturityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaturityMasterToolStripMenuItem1, Me.MaturityRequisitionToolStripMenuItem, Me.MaturityApprovalToolStripMenuItem, Me.ToolStripSeparator17, Me.MaturityPaymentToolStripMenuItem, Me.MaturityPartPaymentToolStripMenuItem, Me.MaturityReinvestmentToolStripMenuItem, Me.ToolStripSeparator16, Me.MaturitySearchAllCategoriesToolStripMenuItem, Me.MaturityReportToolStripMenuItem})
        Me.MaturityToolStripMenuItem.Name = "MaturityToolStripMenuItem"
        Me.MaturityToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.MaturityToolStripMenuItem.Text = "Maturity"
        '
        'MaturityMasterToolStripMenuItem1
        '
        Me.MaturityMasterToolStripMenuItem1.Name = "MaturityMasterToolStripMenuItem1"
        Me.MaturityMasterToolStripMenuItem1.Size = New System.Drawing.Size(199, 22)
        Me.MaturityMasterToolStripMenuItem1.Text = "Maturity Master"
        '
        'MaturityRequisitionToolStripMenuItem
        '
        Me.MaturityRequisitionToolStripMenuItem.Name = "MaturityRequisitionToolStripMenuItem"
        Me.MaturityRequisitionToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MaturityRequisitionToolStripMenuItem.Text = "Maturity Requisition"
        '
        'MaturityApprovalToolStripMenuItem
        '
        Me.MaturityApprovalToolStripMenuItem.Name = "MaturityApprovalToolStripMenuItem"
        Me.MaturityApprovalToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MaturityApprovalToolStripMenuItem.Text = "Maturity Approval"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(196, 6)
        '
        'MaturityPaymentToolStripMenuItem
        '
        Me.MaturityPaymentToolStripMenuItem.Name = "MaturityPaymentToolStripMenuItem"
        Me.MaturityPaymentToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MaturityPaymentToolStripMenuItem.Text = "Maturity Payment"
        '
        'MaturityPartPaymentToolStripMenuItem
        '
        Me.MaturityPartPaymentToolStripMenuItem.Name = "MaturityPartPaymentToolStripMenuItem"
        Me.MaturityPartPaymentToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MaturityPartPaymentToolStripMenuItem.Text = "Maturity Part Payment"
        '
        'MaturityReinvestmentToolStripMenuItem
        '
        Me.MaturityReinvestmentToolStripMenuItem.Name = "MaturityReinvestmentToolStripMenuItem"
        Me.MaturityReinvestmentToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MaturityReinvestmentToolStripMenuItem.Text = "Maturity Re-investment"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(196, 6)
        '
        'MaturitySearchAllCategoriesToolStripMenuItem
        '
        Me.MaturitySearchAllCategoriesToolStripMenuItem.Name = "MaturitySearchAllCategoriesToolStripMenuItem"
        Me.MaturitySearchAllCategoriesToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MaturitySearchAllCategoriesToolStripMenuItem.Text = "Maturity Search"
        '
        'MaturityReportToolStripMenuItem
        '
        Me.MaturityReportToolStripMenuItem.Name = "MaturityReportToolStripMenuItem"
        Me.MaturityReportToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.MaturityReportToolStripMenuItem.Text = "Maturity Report"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.MemberAssociateReportToolStripMenuItem, Me.BusinessReportToolStripMenuItem1, Me.AssociateCollectionReportToolStripMenuItem, Me.AccountReportToolStripMenuItem, Me.LoanReportToolStripMenuItem, Me.IncomeExpenditureReportToolStripMenuItem, Me.CertificateToolStripMenuItem, Me.ChequeBusinessReportToolStripMenuItem, Me.ApprovalReportToolStripMenuItem, Me.PaymentReportToolStripMenuItem, Me.InvestmentReportToolStripMenuItem, Me.ModificationReportToolStripMenuItem, Me.TDSReportToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JoiningAcknowledgementPrintToolStripMenuItem, Me.IDcardPrintToolStripMenuItem1, Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem, Me.BondAndCertificatePrintToolStripMenuItem, Me.PassbookPrintToolStripMenuItem, Me.VoucherPrintToolStripMenuItem, Me.CLDPrintToolStripMenuItem, Me.ChequePrintToolStripMenuItem})
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'JoiningAcknowledgementPrintToolStripMenuItem
        '
        Me.JoiningAcknowledgementPrintToolStripMenuItem.Name = "JoiningAcknowledgementPrintToolStripMenuItem"
        Me.JoiningAcknowledgementPrintToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.JoiningAcknowledgementPrintToolStripMenuItem.Text = "Joining Acknowledgement Print"
        '
        'IDcardPrintToolStripMenuItem1
        '
        Me.IDcardPrintToolStripMenuItem1.Name = "IDcardPrintToolStripMenuItem1"
        Me.IDcardPrintToolStripMenuItem1.Size = New System.Drawing.Size(244, 22)
        Me.IDcardPrintToolStripMenuItem1.Text = "ID-card Print"
        '
        'AllKindsOfMoneyReceiptPrintToolStripMenuItem
        '
        Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem.Name = "AllKindsOfMoneyReceiptPrintToolStripMenuItem"
        Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.AllKindsOfMoneyReceiptPrintToolStripMenuItem.Text = "All Kinds of Money Receipt Print"
        '
        'BondAndCertificatePrintToolStripMenuItem
        '
        Me.BondAndCertificatePrintToolStripMenuItem.Name = "BondAndCertificatePrintToolStripMenuItem"
        Me.BondAndCertificatePrintToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.BondAndCertificatePrintToolStripMenuItem.Text = "Bond and Certificate Print"
        '
        'PassbookPrintToolStripMenuItem
        '
        Me.PassbookPrintToolStripMenuItem.Name = "PassbookPrintToolStripMenuItem"
        Me.PassbookPrintToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.PassbookPrintToolStripMenuItem.Text = "Passbook Print"
        '
        'VoucherPrintToolStripMenuItem
        '
        Me.VoucherPrintToolStripMenuItem.Name = "VoucherPrintToolStripMenuItem"
        Me.VoucherPrintToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.VoucherPrintToolStripMenuItem.Text = "Voucher Print"
        '
        'CLDPrintToolStripMenuItem
        '
        Me.CLDPrintToolStripMenuItem.Name = "CLDPrintToolStripMenuItem"
        Me.CLDPrintToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.CLDPrintToolStripMenuItem.Text = "CLD Print"
        '
        'ChequePrintToolStripMenuItem
        '
        Me.ChequePrintToolStripMenuItem.Name = "ChequePrintToolStripMenuItem"
        Me.ChequePrintToolStripMenuItem.Size = New System.Drawing.Size(244, 22)
        Me.ChequePrintToolStripMenuItem.Text = "Cheque Print"
        '
        'MemberAssociateReportToolStripMenuItem
        '
        Me.MemberAssociateReportToolStripMenuItem.Name = "MemberAssociateReportToolStripMenuItem"
        Me.MemberAssociateReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.MemberAssociateReportToolStripMenuItem.Text = "Member / Associate Report"
        '
        'BusinessReportToolStripMenuItem1
        '
        Me.BusinessReportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BusinessReportPlanWiseToolStripMenuItem1, Me.BusinessReportSummaryToolStripMenuItem1, Me.AssociateSelfAndTeamToolStripMenuItem, Me.AssociateTeamToolStripMenuItem})
        Me.BusinessReportToolStripMenuItem1.Name = "BusinessReportToolStripMenuItem1"
        Me.BusinessReportToolStripMenuItem1.Size = New System.Drawing.Size(222, 22)
        Me.BusinessReportToolStripMenuItem1.Text = "Business Report "
        '
        'BusinessReportPlanWiseToolStripMenuItem1
        '
        Me.BusinessReportPlanWiseToolStripMenuItem1.Name = "BusinessReportPlanWiseToolStripMenuItem1"
        Me.BusinessReportPlanWiseToolStripMenuItem1.Size = New System.Drawing.Size(211, 22)
        Me.BusinessReportPlanWiseToolStripMenuItem1.Text = "Business Report Plan Wise"
        '
        'BusinessReportSummaryToolStripMenuItem1
        '
        Me.BusinessReportSummaryToolStripMenuItem1.Name = "BusinessReportSummaryToolStripMenuItem1"
        Me.BusinessReportSummaryToolStripMenuItem1.Size = New System.Drawing.Size(211, 22)
        Me.BusinessReportSummaryToolStripMenuItem1.Text = "Business Report Summary"
        '
        'AssociateSelfAndTeamToolStripMenuItem
        '
        Me.AssociateSelfAndTeamToolStripMenuItem.Name = "AssociateSelfAndTeamToolStripMenuItem"
        Me.AssociateSelfAndTeamToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.AssociateSelfAndTeamToolStripMenuItem.Text = "Associate Self"
        '
        'AssociateTeamToolStripMenuItem
        '
        Me.AssociateTeamToolStripMenuItem.Name = "AssociateTeamToolStripMenuItem"
        Me.AssociateTeamToolStripMenuItem.Size = New System.Drawing.Size(211, 22)
        Me.AssociateTeamToolStripMenuItem.Text = "Associate Team "
        '
        'AssociateCollectionReportToolStripMenuItem
        '
        Me.AssociateCollectionReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BranchWiseToolStripMenuItem, Me.RankWiseToolStripMenuItem})
        Me.AssociateCollectionReportToolStripMenuItem.Name = "AssociateCollectionReportToolStripMenuItem"
        Me.AssociateCollectionReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.AssociateCollectionReportToolStripMenuItem.Text = "Associate Collection Report "
        '
        'BranchWiseToolStripMenuItem
        '
        Me.BranchWiseToolStripMenuItem.Name = "BranchWiseToolStripMenuItem"
        Me.BranchWiseToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.BranchWiseToolStripMenuItem.Text = "Branch  Wise"
        '
        'RankWiseToolStripMenuItem
        '
        Me.RankWiseToolStripMenuItem.Name = "RankWiseToolStripMenuItem"
        Me.RankWiseToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.RankWiseToolStripMenuItem.Text = "Rank Wise"
        '
        'AccountReportToolStripMenuItem
        '
        Me.AccountReportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SavingsAccountReportToolStripMenuItem})
        Me.AccountReportToolStripMenuItem.Name = "AccountReportToolStripMenuItem"
        Me.AccountReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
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
        Me.LoanReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.LoanReportToolStripMenuItem.Text = "Loan Report "
        '
        'IncomeExpenditureReportToolStripMenuItem
        '
        Me.IncomeExpenditureReportToolStripMenuItem.Name = "IncomeExpenditureReportToolStripMenuItem"
        Me.IncomeExpenditureReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.IncomeExpenditureReportToolStripMenuItem.Text = "Income Expenditure Report"
        '
        'CertificateToolStripMenuItem
        '
        Me.CertificateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BondCertificatePrintToolStripMenuItem, Me.BondCertificateDispatchReportToolStripMenuItem})
        Me.CertificateToolStripMenuItem.Name = "CertificateToolStripMenuItem"
        Me.CertificateToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.CertificateToolStripMenuItem.Text = "Bond / Certificate "
        '
        'BondCertificatePrintToolStripMenuItem
        '
        Me.BondCertificatePrintToolStripMenuItem.Name = "BondCertificatePrintToolStripMenuItem"
        Me.BondCertificatePrintToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.BondCertificatePrintToolStripMenuItem.Text = "Bond / Certificate Print "
        '
        'BondCertificateDispatchReportToolStripMenuItem
        '
        Me.BondCertificateDispatchReportToolStripMenuItem.Name = "BondCertificateDispatchReportToolStripMenuItem"
        Me.BondCertificateDispatchReportToolStripMenuItem.Size = New System.Drawing.Size(254, 22)
        Me.BondCertificateDispatchReportToolStripMenuItem.Text = "Bond / Certificate Dispatch Report"
        '
        'ChequeBusinessReportToolStripMenuItem
        '
        Me.ChequeBusinessReportToolStripMenuItem.Name = "ChequeBusinessReportToolStripMenuItem"
        Me.ChequeBusinessReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ChequeBusinessReportToolStripMenuItem.Text = "Cheque Business Report"
        '
        'ApprovalReportToolStripMenuItem
        '
        Me.ApprovalReportToolStripMenuItem.Name = "ApprovalReportToolStripMenuItem"
        Me.ApprovalReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ApprovalReportToolStripMenuItem.Text = "Approval Report"
        '
        'PaymentReportToolStripMenuItem
        '
        Me.PaymentReportToolStripMenuItem.Name = "PaymentReportToolStripMenuItem"
        Me.PaymentReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.PaymentReportToolStripMenuItem.Text = "Payment Report"
        '
        'InvestmentReportToolStripMenuItem
        '
        Me.InvestmentReportToolStripMenuItem.Name = "InvestmentReportToolStripMenuItem"
        Me.InvestmentReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.InvestmentReportToolStripMenuItem.Text = "Investment Report"
        '
        'ModificationReportToolStripMenuItem
        '
        Me.ModificationReportToolStripMenuItem.Name = "ModificationReportToolStripMenuItem"
        Me.ModificationReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.ModificationReportToolStripMenuItem.Text = "Modification Report"
        '
        'TDSReportToolStripMenuItem
        '
        Me.TDSReportToolStripMenuItem.Name = "TDSReportToolStripMenuItem"
        Me.TDSReportToolStripMenuItem.Size = New System.Drawing.Size(222, 22)
        Me.TDSReportToolStripMenuItem.Text = "TDS Report"
        '
        'HRMToolStripMenuItem
        '
        Me.HRMToolStripMenuItem.Name = "HRMToolStripMenuItem"
        Me.HRMToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.HRMToolStripMenuItem.Text = "HRM"
        '
        'AppControllerToolStripMenuItem
        '
        Me.AppControllerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApplicationSettingsToolStripMenuItem, Me.ApplicationBannerSettingsToolStripMenuItem, Me.ApplicationUpdateToolStripMenuItem, Me.ToolStripSeparator5, Me.APIStatusToolStripMenuItem, Me.ApplicationLoadsToolStripMenuItem})
        Me.AppControllerToolStripMenuItem.Name = "AppControllerToolStripMenuItem"
        Me.AppControllerToolStripMenuItem.Size = New System.Drawing.Size(97, 20)
        Me.AppControllerToolStripMenuItem.Text = "App Controller"
        '
        'ApplicationSettingsToolStripMenuItem
        '
        Me.ApplicationSettingsToolStripMenuItem.Name = "ApplicationSettingsToolStripMenuItem"
        Me.ApplicationSettingsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ApplicationSettingsToolStripMenuItem.Text = "Application Settings"
        '
        'ApplicationBannerSettingsToolStripMenuItem
        '
        Me.ApplicationBannerSettingsToolStripMenuItem.Name = "ApplicationBannerSettingsToolStripMenuItem"
        Me.ApplicationBannerSettingsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ApplicationBannerSettingsToolStripMenuItem.Text = "Application Banner Settings"
        '
        'ApplicationUpdateToolStripMenuItem
        '
        Me.ApplicationUpdateToolStripMenuItem.Name = "ApplicationUpdateToolStripMenuItem"
        Me.ApplicationUpdateToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ApplicationUpdateToolStripMenuItem.Text = "Application Update"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(217, 6)
        '
        'APIStatusToolStripMenuItem
        '
        Me.APIStatusToolStripMenuItem.Name = "APIStatusToolStripMenuItem"
        Me.APIStatusToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.APIStatusToolStripMenuItem.Text = "API Status"
        '
        'ApplicationLoadsToolStripMenuItem
        '
        Me.ApplicationLoadsToolStripMenuItem.Name = "ApplicationLoadsToolStripMenuItem"
        Me.ApplicationLoadsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.ApplicationLoadsToolStripMenuItem.Text = "Application Loads"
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
        Me.MoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManageProfileToolStripMenuItem, Me.HelpSupportsToolStripMenuItem, Me.BackupToolStripMenuItem})
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.MoreToolStripMenuItem.Text = "More"
        '
        'ManageProfileToolStripMenuItem
        '
        Me.ManageProfileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditProfileToolStripMenuItem, Me.ChangePasswordToolStripMenuItem, Me.MyActivityReportsToolStripMenuItem, Me.LogoutAccountToolStripMenuItem1})
        Me.ManageProfileToolStripMenuItem.Name = "ManageProfileToolStripMenuItem"
        Me.ManageProfileToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.ManageProfileToolStripMenuItem.Text = "Manage Profile"
        '
        'EditProfileToolStripMenuItem
        '
        Me.EditProfileToolStripMenuItem.Name = "EditProfileToolStripMenuItem"
        Me.EditProfileToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.EditProfileToolStripMenuItem.Text = "Edit Profile"
        '
        'ChangePasswordToolStripMenuItem
        '
        Me.ChangePasswordToolStripMenuItem.Name = "ChangePasswordToolStripMenuItem"
        Me.ChangePasswordToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ChangePasswordToolStripMenuItem.Text = "Change password"
        '
        'MyActivityReportsToolStripMenuItem
        '
        Me.MyActivityReportsToolStripMenuItem.Name = "MyActivityReportsToolStripMenuItem"
        Me.MyActivityReportsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.MyActivityReportsToolStripMenuItem.Text = "My Activity Reports"
        '
        'LogoutAccountToolStripMenuItem1
        '
        Me.LogoutAccountToolStripMenuItem1.Name = "LogoutAccountToolStripMenuItem1"
        Me.LogoutAccountToolStripMenuItem1.Size = New System.Drawing.Size(177, 22)
        Me.LogoutAccountToolStripMenuItem1.Text = "Logout Account"
        '
        'HelpSupportsToolStripMenuItem
        '
        Me.HelpSupportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SoftwareUpdateToolStripMenuItem, Me.SoftwareUpdateToolStripMenuItem1, Me.OpenSupportTicketToolStripMenuItem, Me.LicenseActivationStatusToolStripMenuItem})
        Me.HelpSupportsToolStripMenuItem.Name = "HelpSupportsToolStripMenuItem"
        Me.HelpSupportsToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.HelpSupportsToolStripMenuItem.Text = "Help & Supports"
        '
        'SoftwareUpdateToolStripMenuItem
        '
        Me.SoftwareUpdateToolStripMenuItem.Name = "SoftwareUpdateToolStripMenuItem"
        Me.SoftwareUpdateToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.SoftwareUpdateToolStripMenuItem.Text = "About Us"
        '
        'SoftwareUpdateToolStripMenuItem1
        '
        Me.SoftwareUpdateToolStripMenuItem1.Name = "SoftwareUpdateToolStripMenuItem1"
        Me.SoftwareUpdateToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.SoftwareUpdateToolStripMenuItem1.Text = "Software Update"
        '
        'OpenSupportTicketToolStripMenuItem
        '
        Me.OpenSupportTicketToolStripMenuItem.Name = "OpenSupportTicketToolStripMenuItem"
        Me.OpenSupportTicketToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.OpenSupportTicketToolStripMenuItem.Text = "Open Support Ticket"
        '
        'LicenseActivationStatusToolStripMenuItem
        '
        Me.LicenseActivationStatusToolStripMenuItem.Name = "LicenseActivationStatusToolStripMenuItem"
        Me.LicenseActivationStatusToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.LicenseActivationStatusToolStripMenuItem.Text = "License Activation Status"
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupOnServerToolStripMenuItem, Me.DownloadBackupToolStripMenuItem, Me.BackupLogsToolStripMenuItem})
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.BackupToolStripMenuItem.Text = "Backup"
        '
        'BackupOnServerToolStripMenuItem
        '
        Me.BackupOnServerToolStripMenuItem.Name = "BackupOnServerToolStripMenuItem"
        Me.BackupOnServerToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BackupOnServerToolStripMenuItem.Text = "Backup on Server"
        '
        'DownloadBackupToolStripMenuItem
        '
        Me.DownloadBackupToolStripMenuItem.Name = "DownloadBackupToolStripMenuItem"
        Me.DownloadBackupToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.DownloadBackupToolStripMenuItem.Text = "Download Backup"
        '
        'BackupLogsToolStripMenuItem
        '
        Me.BackupLogsToolStripMenuItem.Name = "BackupLogsToolStripMenuItem"
        Me.BackupLogsToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.BackupLogsToolStripMenuItem.Text = "Backup Logs"
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.AutoSize = True
        Me.Guna2CustomGradientPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.useridLBL)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2Button1)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2ImageButton1)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.logintime)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel4)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.networklbl)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2HtmlLabel1)
        Me.Guna2CustomGradientPanel1.CustomizableEdges = CustomizableEdges1
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(0, 681)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.ShadowDecoration.CustomizableEdges = CustomizableEdges2
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(1363, 38)
        Me.Guna2CustomGradientPanel1.TabIndex = 1
        '
        'useridLBL
        '
        Me.useridLBL.BackColor = System.Drawing.Color.Transparent
        Me.useridLBL.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.useridLBL.Location = New System.Drawing.Point(111, 13)
        Me.useridLBL.Name = "useridLBL"
        Me.useridLBL.Size = New System.Drawing.Size(58, 17)
        Me.useridLBL.TabIndex = 6
        Me.useridLBL.Text = "-----------"
        '
        'Guna2Button1
        '
        Me.Guna2Button1.BorderColor = System.Drawing.Color.Transparent
        Me.Guna2Button1.BorderRadius = 10
        Me.Guna2Button1.CustomizableEdges = CustomizableEdges3
        Me.Guna2Button1.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button1.FillColor = System.Drawing.Color.Red
        Me.Guna2Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button1.ForeColor = System.Drawing.Color.White
        Me.Guna2Button1.Location = New System.Drawing.Point(234, 9)
        Me.Guna2Button1.Name = "Guna2Button1"
        Me.Guna2Button1.ShadowDecoration.CustomizableEdges = CustomizableEdges4
        Me.Guna2Button1.Size = New System.Drawing.Size(96, 21)
        Me.Guna2Button1.TabIndex = 5
        Me.Guna2Button1.Text = "Logout"
        '
        'Guna2ImageButton1
        '
        Me.Guna2ImageButton1.CheckedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2ImageButton1.HoverState.Image = My.Resources.Resources.dorvorix_logo_white
        Me.Guna2ImageButton1.HoverState.ImageSize = New System.Drawing.Size(260, 30)
        Me.Guna2ImageButton1.Image = CType(resources.GetObject("Guna2ImageButton1.Image"), System.Drawing.Image)
        Me.Guna2ImageButton1.ImageOffset = New System.Drawing.Point(0, 0)
        Me.Guna2ImageButton1.ImageRotate = 0!
        Me.Guna2ImageButton1.ImageSize = New System.Drawing.Size(260, 30)
        Me.Guna2ImageButton1.Location = New System.Drawing.Point(1105, 6)
        Me.Guna2ImageButton1.Name = "Guna2ImageButton1"
        Me.Guna2ImageButton1.PressedState.ImageSize = New System.Drawing.Size(64, 64)
        Me.Guna2ImageButton1.ShadowDecoration.CustomizableEdges = CustomizableEdges5
        Me.Guna2ImageButton1.Size = New System.Drawing.Size(255, 29)
        Me.Guna2ImageButton1.TabIndex = 4
        '
        'logintime
        '
        Me.logintime.BackColor = System.Drawing.Color.Transparent
        Me.logintime.Location = New System.Drawing.Point(504, 14)
        Me.logintime.Name = "logintime"
        Me.logintime.Size = New System.Drawing.Size(216, 17)
        Me.logintime.TabIndex = 3
        Me.logintime.Text = "Login date-time : 31-May-2023 10:00 am"
        '
        'Guna2HtmlLabel4
        '
        Me.Guna2HtmlLabel4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel4.Location = New System.Drawing.Point(1013, 13)
        Me.Guna2HtmlLabel4.Name = "Guna2HtmlLabel4"
        Me.Guna2HtmlLabel4.Size = New System.Drawing.Size(81, 17)
        Me.Guna2HtmlLabel4.TabIndex = 3
        Me.Guna2HtmlLabel4.Text = "Developed By"
        '
        'networklbl
        '
        Me.networklbl.BackColor = System.Drawing.Color.Transparent
        Me.networklbl.Location = New System.Drawing.Point(806, 13)
        Me.networklbl.Name = "networklbl"
        Me.networklbl.Size = New System.Drawing.Size(163, 17)
        Me.networklbl.TabIndex = 3
        Me.networklbl.Text = "Network Availibility : Available"
        '
        'Guna2HtmlLabel1
        '
        Me.Guna2HtmlLabel1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel1.Location = New System.Drawing.Point(12, 14)
        Me.Guna2HtmlLabel1.Name = "Guna2HtmlLabel1"
        Me.Guna2HtmlLabel1.Size = New System.Drawing.Size(88, 17)
        Me.Guna2HtmlLabel1.TabIndex = 2
        Me.Guna2HtmlLabel1.Text = "Login username"
        '
        'Panel1
        '
        Me.Panel1.AutoSize = True
        Me.Panel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel1.BackgroundImage = My.Resources.Resources.banking_building_business_finance_management_low_poly_wireframe_illustration_isolated_background_free_vector
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.gunaBTN2)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel12)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel11)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel10)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel9)
        Me.Panel1.Controls.Add(Me.Guna2Button2)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel16)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel15)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel14)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel8)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel13)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel7)
        Me.Panel1.Controls.Add(Me.software_version)
        Me.Panel1.Controls.Add(Me.Guna2HtmlLabel5)
        Me.Panel1.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.MaximumSize = New System.Drawing.Size(1350, 719)
        Me.Panel1.MinimumSize = New System.Drawing.Size(1350, 719)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1350, 719)
        Me.Panel1.TabIndex = 2
        '
        'gunaBTN2
        '
        Me.gunaBTN2.BackColor = System.Drawing.Color.Transparent
        Me.gunaBTN2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.gunaBTN2.BorderRadius = 20
        Me.gunaBTN2.BorderThickness = 3
        Me.gunaBTN2.CustomizableEdges = CustomizableEdges6
        Me.gunaBTN2.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.gunaBTN2.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.gunaBTN2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.gunaBTN2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.gunaBTN2.FillColor = System.Drawing.Color.Transparent
        Me.gunaBTN2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.gunaBTN2.ForeColor = System.Drawing.Color.White
        Me.gunaBTN2.Location = New System.Drawing.Point(274, 501)
        Me.gunaBTN2.Name = "gunaBTN2"
        Me.gunaBTN2.ShadowDecoration.CustomizableEdges = CustomizableEdges7
        Me.gunaBTN2.Size = New System.Drawing.Size(267, 45)
        Me.gunaBTN2.TabIndex = 8
        Me.gunaBTN2.Text = "ENTER"
        '
        'Guna2HtmlLabel12
        '
        Me.Guna2HtmlLabel12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel12.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel12.IsContextMenuEnabled = False
        Me.Guna2HtmlLabel12.IsSelectionEnabled = False
        Me.Guna2HtmlLabel12.Location = New System.Drawing.Point(320, 378)
        Me.Guna2HtmlLabel12.Name = "Guna2HtmlLabel12"
        Me.Guna2HtmlLabel12.Size = New System.Drawing.Size(155, 23)
        Me.Guna2HtmlLabel12.TabIndex = 7
        Me.Guna2HtmlLabel12.Text = "and software delivery."
        Me.Guna2HtmlLabel12.TextAlignment = System.Drawing.ContentAlignment.BottomLeft
        '
        'Guna2HtmlLabel11
        '
        Me.Guna2HtmlLabel11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel11.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel11.IsContextMenuEnabled = False
        Me.Guna2HtmlLabel11.IsSelectionEnabled = False
        Me.Guna2HtmlLabel11.Location = New System.Drawing.Point(214, 348)
        Me.Guna2HtmlLabel11.Name = "Guna2HtmlLabel11"
        Me.Guna2HtmlLabel11.Size = New System.Drawing.Size(416, 23)
        Me.Guna2HtmlLabel11.TabIndex = 7
        Me.Guna2HtmlLabel11.Text = "from initial design through integration, testing, deployment, "
        Me.Guna2HtmlLabel11.TextAlignment = System.Drawing.ContentAlignment.BottomLeft
        '
        'Guna2HtmlLabel10
        '
        Me.Guna2HtmlLabel10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel10.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel10.IsContextMenuEnabled = False
        Me.Guna2HtmlLabel10.IsSelectionEnabled = False
        Me.Guna2HtmlLabel10.Location = New System.Drawing.Point(211, 312)
        Me.Guna2HtmlLabel10.Name = "Guna2HtmlLabel10"
        Me.Guna2HtmlLabel10.Size = New System.Drawing.Size(426, 23)
        Me.Guna2HtmlLabel10.TabIndex = 7
        Me.Guna2HtmlLabel10.Text = "security at every phase of the software development lifecycle, "
        Me.Guna2HtmlLabel10.TextAlignment = System.Drawing.ContentAlignment.BottomLeft
        '
        'Guna2HtmlLabel9
        '
        Me.Guna2HtmlLabel9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel9.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel9.IsContextMenuEnabled = False
        Me.Guna2HtmlLabel9.IsSelectionEnabled = False
        Me.Guna2HtmlLabel9.Location = New System.Drawing.Point(231, 283)
        Me.Guna2HtmlLabel9.Name = "Guna2HtmlLabel9"
        Me.Guna2HtmlLabel9.Size = New System.Drawing.Size(381, 23)
        Me.Guna2HtmlLabel9.TabIndex = 7
        Me.Guna2HtmlLabel9.Text = "security, and operations—automates the integration of "
        Me.Guna2HtmlLabel9.TextAlignment = System.Drawing.ContentAlignment.BottomLeft
        '
        'Guna2Button2
        '
        Me.Guna2Button2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2Button2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2Button2.BorderRadius = 23
        Me.Guna2Button2.BorderThickness = 1
        Me.Guna2Button2.CustomizableEdges = CustomizableEdges8
        Me.Guna2Button2.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button2.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.Guna2Button2.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Guna2Button2.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Guna2Button2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2Button2.Font = New System.Drawing.Font("Viner Hand ITC", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2Button2.ForeColor = System.Drawing.Color.White
        Me.Guna2Button2.Location = New System.Drawing.Point(274, 422)
        Me.Guna2Button2.Name = "Guna2Button2"
        Me.Guna2Button2.ShadowDecoration.CustomizableEdges = CustomizableEdges9
        Me.Guna2Button2.Size = New System.Drawing.Size(267, 43)
        Me.Guna2Button2.TabIndex = 6
        Me.Guna2Button2.Text = "www.dorvorix.example"
        '
        'Guna2HtmlLabel16
        '
        Me.Guna2HtmlLabel16.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel16.Font = New System.Drawing.Font("Trebuchet MS", 29.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel16.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel16.Location = New System.Drawing.Point(118, 381)
        Me.Guna2HtmlLabel16.Name = "Guna2HtmlLabel16"
        Me.Guna2HtmlLabel16.Size = New System.Drawing.Size(14, 50)
        Me.Guna2HtmlLabel16.TabIndex = 5
        Me.Guna2HtmlLabel16.Text = "I"
        '
        'Guna2HtmlLabel15
        '
        Me.Guna2HtmlLabel15.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel15.Font = New System.Drawing.Font("Trebuchet MS", 29.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel15.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel15.Location = New System.Drawing.Point(113, 325)
        Me.Guna2HtmlLabel15.Name = "Guna2HtmlLabel15"
        Me.Guna2HtmlLabel15.Size = New System.Drawing.Size(23, 50)
        Me.Guna2HtmlLabel15.TabIndex = 5
        Me.Guna2HtmlLabel15.Text = "S"
        '
        'Guna2HtmlLabel14
        '
        Me.Guna2HtmlLabel14.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel14.Font = New System.Drawing.Font("Trebuchet MS", 29.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel14.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel14.Location = New System.Drawing.Point(111, 269)
        Me.Guna2HtmlLabel14.Name = "Guna2HtmlLabel14"
        Me.Guna2HtmlLabel14.Size = New System.Drawing.Size(28, 50)
        Me.Guna2HtmlLabel14.TabIndex = 5
        Me.Guna2HtmlLabel14.Text = "D"
        '
        'Guna2HtmlLabel8
        '
        Me.Guna2HtmlLabel8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel8.Font = New System.Drawing.Font("Trebuchet MS", 29.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel8.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel8.Location = New System.Drawing.Point(1139, 12)
        Me.Guna2HtmlLabel8.Name = "Guna2HtmlLabel8"
        Me.Guna2HtmlLabel8.Size = New System.Drawing.Size(199, 50)
        Me.Guna2HtmlLabel8.TabIndex = 5
        Me.Guna2HtmlLabel8.Text = "DORVORIX"
        '
        'Guna2HtmlLabel13
        '
        Me.Guna2HtmlLabel13.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel13.Font = New System.Drawing.Font("Segoe UI", 19.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel13.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel13.IsContextMenuEnabled = False
        Me.Guna2HtmlLabel13.IsSelectionEnabled = False
        Me.Guna2HtmlLabel13.Location = New System.Drawing.Point(332, 121)
        Me.Guna2HtmlLabel13.Name = "Guna2HtmlLabel13"
        Me.Guna2HtmlLabel13.Size = New System.Drawing.Size(465, 37)
        Me.Guna2HtmlLabel13.TabIndex = 4
        Me.Guna2HtmlLabel13.Text = "is designed and developed by DORVORIX"
        Me.Guna2HtmlLabel13.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2HtmlLabel7
        '
        Me.Guna2HtmlLabel7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel7.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel7.IsContextMenuEnabled = False
        Me.Guna2HtmlLabel7.IsSelectionEnabled = False
        Me.Guna2HtmlLabel7.Location = New System.Drawing.Point(220, 254)
        Me.Guna2HtmlLabel7.Name = "Guna2HtmlLabel7"
        Me.Guna2HtmlLabel7.Size = New System.Drawing.Size(403, 23)
        Me.Guna2HtmlLabel7.TabIndex = 4
        Me.Guna2HtmlLabel7.Text = "DorvoRix — is one of the best company for development,"
        Me.Guna2HtmlLabel7.TextAlignment = System.Drawing.ContentAlignment.MiddleCenter
        '
        'software_version
        '
        Me.software_version.BackColor = System.Drawing.Color.Transparent
        Me.software_version.Font = New System.Drawing.Font("Segoe UI", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.software_version.ForeColor = System.Drawing.Color.White
        Me.software_version.Location = New System.Drawing.Point(668, 85)
        Me.software_version.Name = "software_version"
        Me.software_version.Size = New System.Drawing.Size(46, 25)
        Me.software_version.TabIndex = 3
        Me.software_version.Text = "v1.0.0"
        '
        'Guna2HtmlLabel5
        '
        Me.Guna2HtmlLabel5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2HtmlLabel5.Font = New System.Drawing.Font("Trebuchet MS", 29.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Guna2HtmlLabel5.ForeColor = System.Drawing.Color.White
        Me.Guna2HtmlLabel5.Location = New System.Drawing.Point(234, 65)
        Me.Guna2HtmlLabel5.Name = "Guna2HtmlLabel5"
        Me.Guna2HtmlLabel5.Size = New System.Drawing.Size(428, 50)
        Me.Guna2HtmlLabel5.TabIndex = 2
        Me.Guna2HtmlLabel5.Text = "Dramelix Banking Software"
        '
        'Dashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1350, 719)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MainMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.MaximumSize = New System.Drawing.Size(1366, 758)
        Me.MinimumSize = New System.Drawing.Size(1364, 736)
        Me.Name = "Dashboard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dashboard"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
