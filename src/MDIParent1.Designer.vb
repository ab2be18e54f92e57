Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the MDI Windows Form Designer
    'It can be modified using the MDI Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.AddAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewOrEditAccountsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AddTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OFXFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.QIFFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StateBankOfIndiaFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CitibankIndiaFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ICICIBankFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExcelOrCSVFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MicrosoftMoneyExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MergeOrSplitTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TransactionCalendarByMonthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FixedDepositsAndInvestmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddFixedDepositsAndInvestmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewFixedDepositsAndInvestmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewAndManageMyStatementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExpenseReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NewExpenseReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportTransactionsToExpenseReportToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewExpenseReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.MyCapitalAssetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinkTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyStocksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddStocksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewStocksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.PresentValueToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NetPresentGainOrLossAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BillsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OneTimePaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecurringPaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuddySplitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyFriendsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddTransactionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportOnlineTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteAllTransactionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CategoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CategoriesAndBudgetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpendingCategoryRulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewCategoryRulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TaxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TaxProvisionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TaxRulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewTaxRulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EssentialsAndNonEssentialsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddRulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewRulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.FutureTransactionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShortTermPlanningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyFamilyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FamilyFinancePlanningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchByCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchByNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.SpendingAnalyzerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BudgetVsActualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TaxAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyPotentialSavingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyDashboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EstimatedVsActualsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProjectedSavingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HistoricalExpenseAndCreditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReviewMyPlanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AssetReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BuddyReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MySavingsCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyTargetInvestmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EstimateNetWorthToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyRetirementPlanningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.DebtFreeCalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AmountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MonthsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetCategoriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UnzipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportForMobileEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportForMobileEditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.JustMimicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ViewMenu, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem4, Me.ToolStripMenuItem17, Me.ToolStripMenuItem3, Me.ToolsMenu, Me.ToolStripMenuItem10, Me.ToolStripMenuItem15, Me.HelpMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip.Size = New System.Drawing.Size(737, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileMenu
        '
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.ToolStripMenuItem7, Me.SaveToolStripMenuItem, Me.ToolStripSeparator4, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.Size = New System.Drawing.Size(37, 20)
        Me.FileMenu.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.NewToolStripMenuItem.Text = "&Create or Load Profile"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.OpenToolStripMenuItem.Text = "&Import or Merge Profile"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(238, 6)
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(241, 22)
        Me.ToolStripMenuItem7.Text = "&Delete Profile"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.SaveToolStripMenuItem.Text = "&Save Profile"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(238, 6)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(238, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(241, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ViewMenu
        '
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAccountsToolStripMenuItem, Me.ViewOrEditAccountsToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(69, 20)
        Me.ViewMenu.Text = "&Accounts"
        '
        'AddAccountsToolStripMenuItem
        '
        Me.AddAccountsToolStripMenuItem.Name = "AddAccountsToolStripMenuItem"
        Me.AddAccountsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.AddAccountsToolStripMenuItem.Text = "Add Accounts"
        '
        'ViewOrEditAccountsToolStripMenuItem
        '
        Me.ViewOrEditAccountsToolStripMenuItem.Name = "ViewOrEditAccountsToolStripMenuItem"
        Me.ViewOrEditAccountsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ViewOrEditAccountsToolStripMenuItem.Text = "View or Edit Accounts"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddTransactionsToolStripMenuItem, Me.EditTransactionsToolStripMenuItem, Me.ImportToolStripMenuItem, Me.MergeOrSplitTransactionsToolStripMenuItem, Me.TransactionCalendarByMonthToolStripMenuItem, Me.FixedDepositsAndInvestmentsToolStripMenuItem, Me.ViewAndManageMyStatementsToolStripMenuItem, Me.ExpenseReportToolStripMenuItem1, Me.ToolStripMenuItem9, Me.MyStocksToolStripMenuItem, Me.BillsToolStripMenuItem, Me.BuddySplitToolStripMenuItem, Me.ImportOnlineTransactionsToolStripMenuItem, Me.DeleteAllTransactionsToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(86, 20)
        Me.ToolStripMenuItem1.Text = "&Transactions"
        '
        'AddTransactionsToolStripMenuItem
        '
        Me.AddTransactionsToolStripMenuItem.Name = "AddTransactionsToolStripMenuItem"
        Me.AddTransactionsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.AddTransactionsToolStripMenuItem.Text = "Add Transactions"
        '
        'EditTransactionsToolStripMenuItem
        '
        Me.EditTransactionsToolStripMenuItem.Name = "EditTransactionsToolStripMenuItem"
        Me.EditTransactionsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.EditTransactionsToolStripMenuItem.Text = "View or Edit Transactions"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OFXFormatToolStripMenuItem, Me.QIFFormatToolStripMenuItem, Me.StateBankOfIndiaFormatToolStripMenuItem, Me.CitibankIndiaFormatToolStripMenuItem, Me.ICICIBankFormatToolStripMenuItem, Me.ExcelOrCSVFormatToolStripMenuItem, Me.MicrosoftMoneyExportToolStripMenuItem, Me.WebImportToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'OFXFormatToolStripMenuItem
        '
        Me.OFXFormatToolStripMenuItem.Name = "OFXFormatToolStripMenuItem"
        Me.OFXFormatToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.OFXFormatToolStripMenuItem.Text = "OFX Format"
        '
        'QIFFormatToolStripMenuItem
        '
        Me.QIFFormatToolStripMenuItem.Name = "QIFFormatToolStripMenuItem"
        Me.QIFFormatToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.QIFFormatToolStripMenuItem.Text = "QIF Format"
        '
        'StateBankOfIndiaFormatToolStripMenuItem
        '
        Me.StateBankOfIndiaFormatToolStripMenuItem.Name = "StateBankOfIndiaFormatToolStripMenuItem"
        Me.StateBankOfIndiaFormatToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.StateBankOfIndiaFormatToolStripMenuItem.Text = "State Bank of India Format"
        '
        'CitibankIndiaFormatToolStripMenuItem
        '
        Me.CitibankIndiaFormatToolStripMenuItem.Name = "CitibankIndiaFormatToolStripMenuItem"
        Me.CitibankIndiaFormatToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.CitibankIndiaFormatToolStripMenuItem.Text = "Citibank India Format"
        '
        'ICICIBankFormatToolStripMenuItem
        '
        Me.ICICIBankFormatToolStripMenuItem.Name = "ICICIBankFormatToolStripMenuItem"
        Me.ICICIBankFormatToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ICICIBankFormatToolStripMenuItem.Text = "ICICI Bank Format"
        '
        'ExcelOrCSVFormatToolStripMenuItem
        '
        Me.ExcelOrCSVFormatToolStripMenuItem.Name = "ExcelOrCSVFormatToolStripMenuItem"
        Me.ExcelOrCSVFormatToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ExcelOrCSVFormatToolStripMenuItem.Text = "Excel or CSV Format"
        '
        'MicrosoftMoneyExportToolStripMenuItem
        '
        Me.MicrosoftMoneyExportToolStripMenuItem.Name = "MicrosoftMoneyExportToolStripMenuItem"
        Me.MicrosoftMoneyExportToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.MicrosoftMoneyExportToolStripMenuItem.Text = "Microsoft Money Export QIF Files"
        '
        'WebImportToolStripMenuItem
        '
        Me.WebImportToolStripMenuItem.Name = "WebImportToolStripMenuItem"
        Me.WebImportToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.WebImportToolStripMenuItem.Text = "Web Import"
        '
        'MergeOrSplitTransactionsToolStripMenuItem
        '
        Me.MergeOrSplitTransactionsToolStripMenuItem.Name = "MergeOrSplitTransactionsToolStripMenuItem"
        Me.MergeOrSplitTransactionsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.MergeOrSplitTransactionsToolStripMenuItem.Text = "Merge or Split Transactions"
        '
        'TransactionCalendarByMonthToolStripMenuItem
        '
        Me.TransactionCalendarByMonthToolStripMenuItem.Name = "TransactionCalendarByMonthToolStripMenuItem"
        Me.TransactionCalendarByMonthToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.TransactionCalendarByMonthToolStripMenuItem.Text = "Transaction Calendar by Month"
        '
        'FixedDepositsAndInvestmentsToolStripMenuItem
        '
        Me.FixedDepositsAndInvestmentsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddFixedDepositsAndInvestmentsToolStripMenuItem, Me.ViewFixedDepositsAndInvestmentsToolStripMenuItem})
        Me.FixedDepositsAndInvestmentsToolStripMenuItem.Name = "FixedDepositsAndInvestmentsToolStripMenuItem"
        Me.FixedDepositsAndInvestmentsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.FixedDepositsAndInvestmentsToolStripMenuItem.Text = "Fixed Deposits and Investments"
        '
        'AddFixedDepositsAndInvestmentsToolStripMenuItem
        '
        Me.AddFixedDepositsAndInvestmentsToolStripMenuItem.Name = "AddFixedDepositsAndInvestmentsToolStripMenuItem"
        Me.AddFixedDepositsAndInvestmentsToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.AddFixedDepositsAndInvestmentsToolStripMenuItem.Text = "Add Fixed Deposits and Investments"
        '
        'ViewFixedDepositsAndInvestmentsToolStripMenuItem
        '
        Me.ViewFixedDepositsAndInvestmentsToolStripMenuItem.Name = "ViewFixedDepositsAndInvestmentsToolStripMenuItem"
        Me.ViewFixedDepositsAndInvestmentsToolStripMenuItem.Size = New System.Drawing.Size(267, 22)
        Me.ViewFixedDepositsAndInvestmentsToolStripMenuItem.Text = "View Fixed Deposits and Investments"
        '
        'ViewAndManageMyStatementsToolStripMenuItem
        '
        Me.ViewAndManageMyStatementsToolStripMenuItem.Name = "ViewAndManageMyStatementsToolStripMenuItem"
        Me.ViewAndManageMyStatementsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ViewAndManageMyStatementsToolStripMenuItem.Text = "View and Manage My Statements"
        '
        'ExpenseReportToolStripMenuItem1
        '
        Me.ExpenseReportToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewExpenseReportToolStripMenuItem, Me.ImportTransactionsToExpenseReportToolStripMenuItem1, Me.ViewExpenseReportsToolStripMenuItem})
        Me.ExpenseReportToolStripMenuItem1.Name = "ExpenseReportToolStripMenuItem1"
        Me.ExpenseReportToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.ExpenseReportToolStripMenuItem1.Text = "Expense Report"
        '
        'NewExpenseReportToolStripMenuItem
        '
        Me.NewExpenseReportToolStripMenuItem.Name = "NewExpenseReportToolStripMenuItem"
        Me.NewExpenseReportToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.NewExpenseReportToolStripMenuItem.Text = "New Expense Report"
        '
        'ImportTransactionsToExpenseReportToolStripMenuItem1
        '
        Me.ImportTransactionsToExpenseReportToolStripMenuItem1.Name = "ImportTransactionsToExpenseReportToolStripMenuItem1"
        Me.ImportTransactionsToExpenseReportToolStripMenuItem1.Size = New System.Drawing.Size(277, 22)
        Me.ImportTransactionsToExpenseReportToolStripMenuItem1.Text = "Import Transactions to Expense Report"
        '
        'ViewExpenseReportsToolStripMenuItem
        '
        Me.ViewExpenseReportsToolStripMenuItem.Name = "ViewExpenseReportsToolStripMenuItem"
        Me.ViewExpenseReportsToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
        Me.ViewExpenseReportsToolStripMenuItem.Text = "View Expense Reports"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyCapitalAssetsToolStripMenuItem, Me.LinkTransactionsToolStripMenuItem})
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(250, 22)
        Me.ToolStripMenuItem9.Text = "Capital Assets"
        '
        'MyCapitalAssetsToolStripMenuItem
        '
        Me.MyCapitalAssetsToolStripMenuItem.Name = "MyCapitalAssetsToolStripMenuItem"
        Me.MyCapitalAssetsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.MyCapitalAssetsToolStripMenuItem.Text = "My Capital Assets"
        '
        'LinkTransactionsToolStripMenuItem
        '
        Me.LinkTransactionsToolStripMenuItem.Name = "LinkTransactionsToolStripMenuItem"
        Me.LinkTransactionsToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.LinkTransactionsToolStripMenuItem.Text = "Link Transactions"
        '
        'MyStocksToolStripMenuItem
        '
        Me.MyStocksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddStocksToolStripMenuItem, Me.ViewStocksToolStripMenuItem, Me.ToolStripMenuItem13, Me.ToolStripMenuItem16, Me.ToolStripMenuItem14, Me.PresentValueToolStripMenuItem, Me.NetPresentGainOrLossAnalysisToolStripMenuItem})
        Me.MyStocksToolStripMenuItem.Enabled = True
        Me.MyStocksToolStripMenuItem.Name = "MyStocksToolStripMenuItem"
        Me.MyStocksToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.MyStocksToolStripMenuItem.Text = "My Stocks"
        Me.MyStocksToolStripMenuItem.Visible = True
        '
        'AddStocksToolStripMenuItem
        '
        Me.AddStocksToolStripMenuItem.Name = "AddStocksToolStripMenuItem"
        Me.AddStocksToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.AddStocksToolStripMenuItem.Text = "Add or Delete Stocks"
        '
        'ViewStocksToolStripMenuItem
        '
        Me.ViewStocksToolStripMenuItem.Name = "ViewStocksToolStripMenuItem"
        Me.ViewStocksToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.ViewStocksToolStripMenuItem.Text = "View Capital Gain"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(248, 22)
        Me.ToolStripMenuItem13.Text = "Import stock data"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(248, 22)
        Me.ToolStripMenuItem16.Text = "Import BSE and NSE data"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(248, 22)
        Me.ToolStripMenuItem14.Text = "Net Present Value"
        '
        'PresentValueToolStripMenuItem
        '
        Me.PresentValueToolStripMenuItem.Name = "PresentValueToolStripMenuItem"
        Me.PresentValueToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.PresentValueToolStripMenuItem.Text = "Manually Enter Present Value"
        '
        'NetPresentGainOrLossAnalysisToolStripMenuItem
        '
        Me.NetPresentGainOrLossAnalysisToolStripMenuItem.Name = "NetPresentGainOrLossAnalysisToolStripMenuItem"
        Me.NetPresentGainOrLossAnalysisToolStripMenuItem.Size = New System.Drawing.Size(248, 22)
        Me.NetPresentGainOrLossAnalysisToolStripMenuItem.Text = "Net Present Gain or Loss Analysis"
        '
        'BillsToolStripMenuItem
        '
        Me.BillsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OneTimePaymentToolStripMenuItem, Me.RecurringPaymentToolStripMenuItem})
        Me.BillsToolStripMenuItem.Name = "BillsToolStripMenuItem"
        Me.BillsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BillsToolStripMenuItem.Text = "Bills"
        '
        'OneTimePaymentToolStripMenuItem
        '
        Me.OneTimePaymentToolStripMenuItem.Name = "OneTimePaymentToolStripMenuItem"
        Me.OneTimePaymentToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.OneTimePaymentToolStripMenuItem.Text = "One Time Payment"
        '
        'RecurringPaymentToolStripMenuItem
        '
        Me.RecurringPaymentToolStripMenuItem.Name = "RecurringPaymentToolStripMenuItem"
        Me.RecurringPaymentToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.RecurringPaymentToolStripMenuItem.Text = "Recurring Payment"
        '
        'BuddySplitToolStripMenuItem
        '
        Me.BuddySplitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MyFriendsToolStripMenuItem, Me.AddTransactionsToolStripMenuItem1, Me.ImportTransactionsToolStripMenuItem, Me.ViewTransactionsToolStripMenuItem})
        Me.BuddySplitToolStripMenuItem.Name = "BuddySplitToolStripMenuItem"
        Me.BuddySplitToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.BuddySplitToolStripMenuItem.Text = "Buddy Split"
        '
        'MyFriendsToolStripMenuItem
        '
        Me.MyFriendsToolStripMenuItem.Name = "MyFriendsToolStripMenuItem"
        Me.MyFriendsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MyFriendsToolStripMenuItem.Text = "My Friends"
        '
        'AddTransactionsToolStripMenuItem1
        '
        Me.AddTransactionsToolStripMenuItem1.Name = "AddTransactionsToolStripMenuItem1"
        Me.AddTransactionsToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.AddTransactionsToolStripMenuItem1.Text = "Add Transactions"
        '
        'ImportTransactionsToolStripMenuItem
        '
        Me.ImportTransactionsToolStripMenuItem.Name = "ImportTransactionsToolStripMenuItem"
        Me.ImportTransactionsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ImportTransactionsToolStripMenuItem.Text = "Import Transactions"
        '
        'ViewTransactionsToolStripMenuItem
        '
        Me.ViewTransactionsToolStripMenuItem.Name = "ViewTransactionsToolStripMenuItem"
        Me.ViewTransactionsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ViewTransactionsToolStripMenuItem.Text = "View Transactions"
        '
        'ImportOnlineTransactionsToolStripMenuItem
        '
        Me.ImportOnlineTransactionsToolStripMenuItem.Name = "ImportOnlineTransactionsToolStripMenuItem"
        Me.ImportOnlineTransactionsToolStripMenuItem.Size = New System.Drawing.Size(250, 22)
        Me.ImportOnlineTransactionsToolStripMenuItem.Text = "Import Online Transactions"
        '
        'DeleteAllTransactionsToolStripMenuItem1
        '
        Me.DeleteAllTransactionsToolStripMenuItem1.Name = "DeleteAllTransactionsToolStripMenuItem1"
        Me.DeleteAllTransactionsToolStripMenuItem1.Size = New System.Drawing.Size(250, 22)
        Me.DeleteAllTransactionsToolStripMenuItem1.Text = "Delete All Transactions"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CategoryToolStripMenuItem, Me.TaxToolStripMenuItem, Me.EssentialsAndNonEssentialsToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(67, 20)
        Me.ToolStripMenuItem2.Text = "Category"
        '
        'CategoryToolStripMenuItem
        '
        Me.CategoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CategoriesAndBudgetToolStripMenuItem, Me.SpendingCategoryRulesToolStripMenuItem, Me.ViewCategoryRulesToolStripMenuItem})
        Me.CategoryToolStripMenuItem.Name = "CategoryToolStripMenuItem"
        Me.CategoryToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.CategoryToolStripMenuItem.Text = "Spending"
        '
        'CategoriesAndBudgetToolStripMenuItem
        '
        Me.CategoriesAndBudgetToolStripMenuItem.Name = "CategoriesAndBudgetToolStripMenuItem"
        Me.CategoriesAndBudgetToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CategoriesAndBudgetToolStripMenuItem.Text = "Categories and Budget"
        '
        'SpendingCategoryRulesToolStripMenuItem
        '
        Me.SpendingCategoryRulesToolStripMenuItem.Name = "SpendingCategoryRulesToolStripMenuItem"
        Me.SpendingCategoryRulesToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SpendingCategoryRulesToolStripMenuItem.Text = "Spending Category Rules"
        '
        'ViewCategoryRulesToolStripMenuItem
        '
        Me.ViewCategoryRulesToolStripMenuItem.Name = "ViewCategoryRulesToolStripMenuItem"
        Me.ViewCategoryRulesToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.ViewCategoryRulesToolStripMenuItem.Text = "View Category Rules"
        '
        'TaxToolStripMenuItem
        '
        Me.TaxToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TaxProvisionsToolStripMenuItem, Me.TaxRulesToolStripMenuItem, Me.ViewTaxRulesToolStripMenuItem})
        Me.TaxToolStripMenuItem.Name = "TaxToolStripMenuItem"
        Me.TaxToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.TaxToolStripMenuItem.Text = "Tax"
        '
        'TaxProvisionsToolStripMenuItem
        '
        Me.TaxProvisionsToolStripMenuItem.Name = "TaxProvisionsToolStripMenuItem"
        Me.TaxProvisionsToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TaxProvisionsToolStripMenuItem.Text = "Tax Provisions"
        '
        'TaxRulesToolStripMenuItem
        '
        Me.TaxRulesToolStripMenuItem.Name = "TaxRulesToolStripMenuItem"
        Me.TaxRulesToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.TaxRulesToolStripMenuItem.Text = "Tax Rules"
        '
        'ViewTaxRulesToolStripMenuItem
        '
        Me.ViewTaxRulesToolStripMenuItem.Name = "ViewTaxRulesToolStripMenuItem"
        Me.ViewTaxRulesToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ViewTaxRulesToolStripMenuItem.Text = "View Tax Rules"
        '
        'EssentialsAndNonEssentialsToolStripMenuItem
        '
        Me.EssentialsAndNonEssentialsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddRulesToolStripMenuItem, Me.ViewRulesToolStripMenuItem})
        Me.EssentialsAndNonEssentialsToolStripMenuItem.Name = "EssentialsAndNonEssentialsToolStripMenuItem"
        Me.EssentialsAndNonEssentialsToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.EssentialsAndNonEssentialsToolStripMenuItem.Text = "Essentials and Non Essentials"
        '
        'AddRulesToolStripMenuItem
        '
        Me.AddRulesToolStripMenuItem.Name = "AddRulesToolStripMenuItem"
        Me.AddRulesToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.AddRulesToolStripMenuItem.Text = "Add Rules"
        '
        'ViewRulesToolStripMenuItem
        '
        Me.ViewRulesToolStripMenuItem.Name = "ViewRulesToolStripMenuItem"
        Me.ViewRulesToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ViewRulesToolStripMenuItem.Text = "View Rules"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FutureTransactionsToolStripMenuItem, Me.ShortTermPlanningToolStripMenuItem, Me.MyFamilyToolStripMenuItem, Me.FamilyFinancePlanningToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(66, 20)
        Me.ToolStripMenuItem4.Text = "Planning"
        '
        'FutureTransactionsToolStripMenuItem
        '
        Me.FutureTransactionsToolStripMenuItem.Name = "FutureTransactionsToolStripMenuItem"
        Me.FutureTransactionsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.FutureTransactionsToolStripMenuItem.Text = "Future Transactions"
        '
        'ShortTermPlanningToolStripMenuItem
        '
        Me.ShortTermPlanningToolStripMenuItem.Name = "ShortTermPlanningToolStripMenuItem"
        Me.ShortTermPlanningToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ShortTermPlanningToolStripMenuItem.Text = "Saving Goal"
        '
        'MyFamilyToolStripMenuItem
        '
        Me.MyFamilyToolStripMenuItem.Name = "MyFamilyToolStripMenuItem"
        Me.MyFamilyToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.MyFamilyToolStripMenuItem.Text = "My Family"
        '
        'FamilyFinancePlanningToolStripMenuItem
        '
        Me.FamilyFinancePlanningToolStripMenuItem.Name = "FamilyFinancePlanningToolStripMenuItem"
        Me.FamilyFinancePlanningToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.FamilyFinancePlanningToolStripMenuItem.Text = "Family Finance Planning"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem18, Me.ToolStripMenuItem19, Me.ToolStripMenuItem20, Me.ToolStripMenuItem23, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.SearchByCodeToolStripMenuItem, Me.SearchByNameToolStripMenuItem})
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripMenuItem17.Text = "Stocks"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(298, 22)
        Me.ToolStripMenuItem18.Text = "Add or Delete Stocks"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(298, 22)
        Me.ToolStripMenuItem19.Text = "Import BSE and NSE Bhavcopy"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(298, 22)
        Me.ToolStripMenuItem20.Text = "Import stock data (manual import)"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(298, 22)
        Me.ToolStripMenuItem23.Text = "Manually update other stock present value"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(298, 22)
        Me.ToolStripMenuItem21.Text = "Net Present Value"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(298, 22)
        Me.ToolStripMenuItem22.Text = "View Capital Gain"
        '
        'SearchByCodeToolStripMenuItem
        '
        Me.SearchByCodeToolStripMenuItem.Name = "SearchByCodeToolStripMenuItem"
        Me.SearchByCodeToolStripMenuItem.Size = New System.Drawing.Size(298, 22)
        Me.SearchByCodeToolStripMenuItem.Text = "Search by code"
        '
        'SearchByNameToolStripMenuItem
        '
        Me.SearchByNameToolStripMenuItem.Name = "SearchByNameToolStripMenuItem"
        Me.SearchByNameToolStripMenuItem.Size = New System.Drawing.Size(298, 22)
        Me.SearchByNameToolStripMenuItem.Text = "Search by name"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpendingAnalyzerToolStripMenuItem, Me.BudgetVsActualToolStripMenuItem, Me.TaxAnalysisToolStripMenuItem, Me.MyPotentialSavingsToolStripMenuItem, Me.MyDashboardToolStripMenuItem, Me.EstimatedVsActualsToolStripMenuItem, Me.ProjectedSavingsToolStripMenuItem, Me.HistoricalExpenseAndCreditToolStripMenuItem, Me.ReviewMyPlanToolStripMenuItem, Me.AssetReportToolStripMenuItem, Me.BuddyReportToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem3.Text = "Reports"
        '
        'SpendingAnalyzerToolStripMenuItem
        '
        Me.SpendingAnalyzerToolStripMenuItem.Name = "SpendingAnalyzerToolStripMenuItem"
        Me.SpendingAnalyzerToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.SpendingAnalyzerToolStripMenuItem.Text = "Spending Analyzer"
        '
        'BudgetVsActualToolStripMenuItem
        '
        Me.BudgetVsActualToolStripMenuItem.Name = "BudgetVsActualToolStripMenuItem"
        Me.BudgetVsActualToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.BudgetVsActualToolStripMenuItem.Text = "Budgets"
        '
        'TaxAnalysisToolStripMenuItem
        '
        Me.TaxAnalysisToolStripMenuItem.Name = "TaxAnalysisToolStripMenuItem"
        Me.TaxAnalysisToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.TaxAnalysisToolStripMenuItem.Text = "Tax Analysis"
        '
        'MyPotentialSavingsToolStripMenuItem
        '
        Me.MyPotentialSavingsToolStripMenuItem.Name = "MyPotentialSavingsToolStripMenuItem"
        Me.MyPotentialSavingsToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.MyPotentialSavingsToolStripMenuItem.Text = "My Potential Savings"
        '
        'MyDashboardToolStripMenuItem
        '
        Me.MyDashboardToolStripMenuItem.Name = "MyDashboardToolStripMenuItem"
        Me.MyDashboardToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.MyDashboardToolStripMenuItem.Text = "My Dashboard"
        '
        'EstimatedVsActualsToolStripMenuItem
        '
        Me.EstimatedVsActualsToolStripMenuItem.Name = "EstimatedVsActualsToolStripMenuItem"
        Me.EstimatedVsActualsToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.EstimatedVsActualsToolStripMenuItem.Text = "Saving Goal - Estimated vs Actuals"
        '
        'ProjectedSavingsToolStripMenuItem
        '
        Me.ProjectedSavingsToolStripMenuItem.Name = "ProjectedSavingsToolStripMenuItem"
        Me.ProjectedSavingsToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ProjectedSavingsToolStripMenuItem.Text = "Saving Goal - Projected Savings"
        '
        'HistoricalExpenseAndCreditToolStripMenuItem
        '
        Me.HistoricalExpenseAndCreditToolStripMenuItem.Name = "HistoricalExpenseAndCreditToolStripMenuItem"
        Me.HistoricalExpenseAndCreditToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.HistoricalExpenseAndCreditToolStripMenuItem.Text = "Historical Expense and Credit"
        '
        'ReviewMyPlanToolStripMenuItem
        '
        Me.ReviewMyPlanToolStripMenuItem.Name = "ReviewMyPlanToolStripMenuItem"
        Me.ReviewMyPlanToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ReviewMyPlanToolStripMenuItem.Text = "Review My Plan"
        '
        'AssetReportToolStripMenuItem
        '
        Me.AssetReportToolStripMenuItem.Name = "AssetReportToolStripMenuItem"
        Me.AssetReportToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.AssetReportToolStripMenuItem.Text = "Asset Report"
        '
        'BuddyReportToolStripMenuItem
        '
        Me.BuddyReportToolStripMenuItem.Name = "BuddyReportToolStripMenuItem"
        Me.BuddyReportToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.BuddyReportToolStripMenuItem.Text = "Buddy Report"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.MySavingsCalculatorToolStripMenuItem, Me.MyTargetInvestmentToolStripMenuItem, Me.EstimateNetWorthToolStripMenuItem, Me.MyRetirementPlanningToolStripMenuItem, Me.ToolStripMenuItem6, Me.DebtFreeCalculatorToolStripMenuItem, Me.ConfigurationToolStripMenuItem, Me.ResetCategoriesToolStripMenuItem, Me.UnzipToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(48, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.OptionsToolStripMenuItem.Text = "When can I afford"
        '
        'MySavingsCalculatorToolStripMenuItem
        '
        Me.MySavingsCalculatorToolStripMenuItem.Name = "MySavingsCalculatorToolStripMenuItem"
        Me.MySavingsCalculatorToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.MySavingsCalculatorToolStripMenuItem.Text = "My Savings Calculator"
        '
        'MyTargetInvestmentToolStripMenuItem
        '
        Me.MyTargetInvestmentToolStripMenuItem.Name = "MyTargetInvestmentToolStripMenuItem"
        Me.MyTargetInvestmentToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.MyTargetInvestmentToolStripMenuItem.Text = "My Target Investment"
        '
        'EstimateNetWorthToolStripMenuItem
        '
        Me.EstimateNetWorthToolStripMenuItem.Name = "EstimateNetWorthToolStripMenuItem"
        Me.EstimateNetWorthToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.EstimateNetWorthToolStripMenuItem.Text = "Estimate Net Worth"
        '
        'MyRetirementPlanningToolStripMenuItem
        '
        Me.MyRetirementPlanningToolStripMenuItem.Name = "MyRetirementPlanningToolStripMenuItem"
        Me.MyRetirementPlanningToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.MyRetirementPlanningToolStripMenuItem.Text = "My Retirement Planning"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(202, 22)
        Me.ToolStripMenuItem6.Text = "EMI Calculator"
        '
        'DebtFreeCalculatorToolStripMenuItem
        '
        Me.DebtFreeCalculatorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AmountToolStripMenuItem, Me.MonthsToolStripMenuItem})
        Me.DebtFreeCalculatorToolStripMenuItem.Name = "DebtFreeCalculatorToolStripMenuItem"
        Me.DebtFreeCalculatorToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DebtFreeCalculatorToolStripMenuItem.Text = "Debt Free Calculator"
        '
        'AmountToolStripMenuItem
        '
        Me.AmountToolStripMenuItem.Name = "AmountToolStripMenuItem"
        Me.AmountToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AmountToolStripMenuItem.Text = "Amount"
        '
        'MonthsToolStripMenuItem
        '
        Me.MonthsToolStripMenuItem.Name = "MonthsToolStripMenuItem"
        Me.MonthsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MonthsToolStripMenuItem.Text = "Months"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ConfigurationToolStripMenuItem.Text = "Configuration"
        '
        'ResetCategoriesToolStripMenuItem
        '
        Me.ResetCategoriesToolStripMenuItem.Name = "ResetCategoriesToolStripMenuItem"
        Me.ResetCategoriesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.ResetCategoriesToolStripMenuItem.Text = "Reset Categories"
        '
        'UnzipToolStripMenuItem
        '
        Me.UnzipToolStripMenuItem.Enabled = True
        Me.UnzipToolStripMenuItem.Name = "UnzipToolStripMenuItem"
        Me.UnzipToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.UnzipToolStripMenuItem.Text = "Unzip"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportForMobileEditionToolStripMenuItem, Me.ImportForMobileEditionToolStripMenuItem})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(83, 20)
        Me.ToolStripMenuItem10.Text = "Synchronize"
        '
        'ExportForMobileEditionToolStripMenuItem
        '
        Me.ExportForMobileEditionToolStripMenuItem.Name = "ExportForMobileEditionToolStripMenuItem"
        Me.ExportForMobileEditionToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ExportForMobileEditionToolStripMenuItem.Text = "Export for Mobile Edition"
        '
        'ImportForMobileEditionToolStripMenuItem
        '
        Me.ImportForMobileEditionToolStripMenuItem.Name = "ImportForMobileEditionToolStripMenuItem"
        Me.ImportForMobileEditionToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.ImportForMobileEditionToolStripMenuItem.Text = "Import for Mobile Edition"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JustMimicToolStripMenuItem})
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(72, 20)
        Me.ToolStripMenuItem15.Text = "Automate"
        '
        'JustMimicToolStripMenuItem
        '
        Me.JustMimicToolStripMenuItem.Name = "JustMimicToolStripMenuItem"
        Me.JustMimicToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.JustMimicToolStripMenuItem.Text = "JustMimic"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem8, Me.ToolStripMenuItem5, Me.ToolStripSeparator8, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(44, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem11.Text = "Sample CSV"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem12.Text = "Sample Excel"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem8.Text = "Check Updates"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem5.Text = "Activate Software"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(165, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 501)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip.Size = New System.Drawing.Size(737, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(39, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.PrintPreviewToolStripButton, Me.ToolStripSeparator2, Me.HelpToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(737, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "Save"
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Image = CType(resources.GetObject("PrintPreviewToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreviewToolStripButton.Text = "Print Preview"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "Help"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 523)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent1"
        Me.Text = "SolteVik 2010 Portable Edition"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
