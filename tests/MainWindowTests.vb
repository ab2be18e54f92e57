''' <summary>
''' Program start, File > Exit, Import > Web Import and the menu wiring of MDIParent1 (src/Form1.vb).
''' </summary>
Public Class MainWindowTests
    ''' <summary>
    ''' Starts the main window the way the program's start-up does rather than with New, so whatever
    ''' the generated start-up sets on the form is in place; the protected OnCreateMainForm is
    ''' invoked through reflection and the form it made is read back from the non-public MainForm
    ''' property.
    ''' </summary>
    Private Shared Function StartMainForm() As calnevel.MDIParent1
        ' My.Application creates its main form as the program does at start.
        Dim app As Object = calnevel.My.MyProject.Application
        Dim t As Type = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        ' OnCreateMainForm is protected, hence the NonPublic flags; it assigns MainForm, which the
        ' next line reads, so these two calls must stay in this order.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        ' CType throws InvalidCastException if the main form is some other form type.
        Dim f As calnevel.MDIParent1 = CType(t.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app, Nothing), calnevel.MDIParent1)
        ' Checked before Show, so the maximized state comes from how the form is created and not
        ' from showing it.
        Harness.Same(FormWindowState.Maximized, f.WindowState, "opens maximized")
        f.Show()
        Harness.Pump(200)
        Return f
    End Function

    ''' <summary>
    ''' Polls every 100 ms until TickCount reaches 5 or 15 seconds pass, so a stalled timer cannot
    ''' hang the run; the extra pump lets the splash close, and TickCount must then be exactly 5, so
    ''' a timer still ticking afterwards fails the test.
    ''' </summary>
    Public Sub TestStartShowsMainWindowAndSplashClosesOnFifthTick()
        Dim f As calnevel.MDIParent1 = StartMainForm()
        Harness.Check(f.Visible AndAlso f.IsMdiContainer, "main window shown")
        ' Eleven top-level entries on the main menu strip; adding or removing a top-level menu
        ' breaks this count.
        Harness.Same(11, f.MenuStrip.Items.Count, "menus")
        Harness.Check(calnevel.My.MyProject.Forms.splash1.Visible, "splash shown")
        Dim until As Date = Now.AddSeconds(15)
        While f.TickCount < 5 AndAlso Now < until
            Harness.Pump(100)
        End While
        Harness.Pump(300)
        Harness.Same(5, f.TickCount, "ticks")
        ' Searches Application.OpenForms by type instead of reading My.Forms.splash1, because
        ' touching the default instance after the splash is disposed would create a fresh one.
        Harness.Check(Application.OpenForms.Cast(Of Form).All(Function(x) x.GetType() IsNot GetType(calnevel.splash1)), "splash closed")
    End Sub

    ''' <summary>
    ''' Pairs each menu item or toolbar button with the class name of the MDI child it must show;
    ''' several items share a screen, such as the four import entries that open upload1.
    ''' </summary>
    Public Sub TestEveryMenuItemOpensItsScreen()
        Dim f As calnevel.MDIParent1 = StartMainForm()
        Dim items As New Dictionary(Of ToolStripItem, String) From {
            {f.NewToolStripMenuItem, "loadprofile1"}, {f.NewToolStripButton, "loadprofile1"},
            {f.OpenToolStripMenuItem, "mergeprofile1"}, {f.OpenToolStripButton, "mergeprofile1"},
            {f.ToolStripMenuItem7, "deleteprofilesall1"},
            {f.AddAccountsToolStripMenuItem, "accounts1"}, {f.ViewOrEditAccountsToolStripMenuItem, "accounts1"},
            {f.AddTransactionsToolStripMenuItem, "transall1"}, {f.EditTransactionsToolStripMenuItem, "transall1"},
            {f.QIFFormatToolStripMenuItem, "qifimport1"}, {f.MicrosoftMoneyExportToolStripMenuItem, "qifimport1"},
            {f.StateBankOfIndiaFormatToolStripMenuItem, "upload1"}, {f.CitibankIndiaFormatToolStripMenuItem, "upload1"},
            {f.ICICIBankFormatToolStripMenuItem, "upload1"}, {f.ExcelOrCSVFormatToolStripMenuItem, "upload1"},
            {f.TransactionCalendarByMonthToolStripMenuItem, "calendarall1"}, {f.ViewExpenseReportsToolStripMenuItem, "expensereports1"},
            {f.MyCapitalAssetsToolStripMenuItem, "assets1"}, {f.LinkTransactionsToolStripMenuItem, "assetstr1"},
            {f.AddStocksToolStripMenuItem, "shares1"}, {f.ViewStocksToolStripMenuItem, "sharesall1"},
            {f.ToolStripMenuItem13, "seci1"}, {f.ToolStripMenuItem16, "bsenseimport1"}, {f.ToolStripMenuItem14, "NetPresentValueForm"},
            {f.PresentValueToolStripMenuItem, "PresentValueForm"}, {f.NetPresentGainOrLossAnalysisToolStripMenuItem, "sharesnetgla1"},
            {f.MyFriendsToolStripMenuItem, "friendsall1"}, {f.AddTransactionsToolStripMenuItem1, "friendstradd1"},
            {f.ImportTransactionsToolStripMenuItem, "friendsimporttr1"}, {f.ViewTransactionsToolStripMenuItem, "friendstradd1"},
            {f.ImportOnlineTransactionsToolStripMenuItem, "transimport"},
            {f.CategoriesAndBudgetToolStripMenuItem, "categoryall1"}, {f.SpendingCategoryRulesToolStripMenuItem, "upload1"},
            {f.ViewCategoryRulesToolStripMenuItem, "rules1"}, {f.TaxProvisionsToolStripMenuItem, "tax1"},
            {f.TaxRulesToolStripMenuItem, "taxr1"}, {f.ViewTaxRulesToolStripMenuItem, "taxr11"},
            {f.ViewRulesToolStripMenuItem, "ViewEssentialsForm"}, {f.MyFamilyToolStripMenuItem, "familyall1"},
            {f.ToolStripMenuItem18, "shares1"}, {f.ToolStripMenuItem19, "bsenseimport1"}, {f.ToolStripMenuItem20, "seci1"},
            {f.ToolStripMenuItem23, "PresentValueForm"}, {f.ToolStripMenuItem21, "NetPresentValueForm"}, {f.ToolStripMenuItem22, "sharesall1"},
            {f.SearchByCodeToolStripMenuItem, "stockr1"}, {f.SearchByNameToolStripMenuItem, "stockr2"},
            {f.SpendingAnalyzerToolStripMenuItem, "reportsall1"}, {f.BudgetVsActualToolStripMenuItem, "reportsall1"},
            {f.MyDashboardToolStripMenuItem, "dashboardall1"}, {f.HistoricalExpenseAndCreditToolStripMenuItem, "histrical1"},
            {f.AssetReportToolStripMenuItem, "capassetsr1"}, {f.BuddyReportToolStripMenuItem, "buddyr1"},
            {f.OptionsToolStripMenuItem, "affordall1"}, {f.UnzipToolStripMenuItem, "zip1"},
            {f.ExportForMobileEditionToolStripMenuItem, "backupsync1"}, {f.ImportForMobileEditionToolStripMenuItem, "backupsync2"},
            {f.ToolStripMenuItem11, "sample1"}, {f.ToolStripMenuItem12, "sample2"}, {f.ToolStripMenuItem8, "checkupdate1"}}
        ' Transactions > My Stocks holds items of its own (Net Present Gain or Loss Analysis).
        Harness.Check(f.MyStocksToolStripMenuItem.Available AndAlso f.MyStocksToolStripMenuItem.Enabled, "My Stocks menu shown")
        ' Failures are collected rather than asserted one at a time, so a single run reports every
        ' item that opened nothing.
        Dim missing As New List(Of String)
        For Each kv In items
            ' Every MDI child is closed before each click; otherwise a screen left open by an
            ' earlier item would satisfy the check for the next one.
            For Each c As Form In f.MdiChildren
                c.Close()
            Next
            kv.Key.PerformClick()
            Harness.Pump(50)
            ' GetType().Name is the class name without namespace, and the child must also be
            ' visible to count.
            If Not f.MdiChildren.Any(Function(x) x.GetType().Name = kv.Value AndAlso x.Visible) Then missing.Add(kv.Key.Name & " -> " & kv.Value)
        Next
        Harness.Check(missing.Count = 0, "screens not opened: " & String.Join(", ", missing))
        ' The import items set up upload1 before it opens.
        f.ICICIBankFormatToolStripMenuItem.PerformClick()
        ' The ICICI item stores the bank choice in the bank1 setting before upload1 opens.
        Harness.Same("icici", calnevel.My.MySettings.Default.bank1, "ICICI bank1")
        f.SpendingCategoryRulesToolStripMenuItem.PerformClick()
        ' Spending Category Rules opens the same upload1 screen, switched to rules mode through
        ' the rules1 setting.
        Harness.Same("rules1", calnevel.My.MySettings.Default.rules1, "rules mode")
        ' Web Import shows its message; Exit closes the program.
        f.WebImportToolStripMenuItem.PerformClick()
        Harness.Check(Harness.Messages.Any(Function(m) m.Contains("WebImport")), "web import message")
        f.ExitToolStripMenuItem.PerformClick()
        ' Exit may dispose the window or only hide it; either is accepted.
        Harness.Check(f.IsDisposed OrElse Not f.Visible, "closed on Exit")
    End Sub
End Class
