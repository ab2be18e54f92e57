Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    Friend WithEvents MyDashboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixedDepositsAndInvestmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddFixedDepositsAndInvestmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewFixedDepositsAndInvestmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewAndManageMyStatementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FutureTransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShortTermPlanningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyFamilyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FamilyFinancePlanningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MySavingsCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyTargetInvestmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstimateNetWorthToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyRetirementPlanningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebtFreeCalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExpenseReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewExpenseReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportTransactionsToExpenseReportToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewExpenseReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyStocksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddStocksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewStocksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresentValueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstimatedVsActualsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjectedSavingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoricalExpenseAndCreditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReviewMyPlanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BillsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OneTimePaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecurringPaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuddySplitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyFriendsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTransactionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportTransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewTransactionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StateBankOfIndiaFormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
