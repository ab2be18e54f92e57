Imports Ionic.Zip
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts Timer1 ticks since MDIParent1_Load started the timer. As an Integer field it starts
    ''' at 0, so the splash screen closes on exactly the fifth tick.
    ''' </summary>
    Public TickCount As Integer

    ''' <summary>
    ''' Each screen is closed before it is shown again, so only one copy sits under this parent.
    ''' Errors from Close are ignored.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Try
            checkupdate1.Close()
        Catch ex As Exception

        End Try
        ' MdiParent is set before Show, so the screen opens inside this window's client area
        ' rather than as a separate top-level window. Every menu handler below that opens a screen
        ' keeps the same order: Close, then MdiParent, then Show.
        checkupdate1.MdiParent = Me
        checkupdate1.Show()
    End Sub

    Private Sub MyCapitalAssetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyCapitalAssetsToolStripMenuItem.Click
        Try
            assets1.Close()
        Catch ex As Exception

        End Try
        assets1.MdiParent = Me
        assets1.Show()
    End Sub

    Private Sub LinkTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkTransactionsToolStripMenuItem.Click
        Try
            assetstr1.Close()
        Catch ex As Exception

        End Try
        assetstr1.MdiParent = Me
        assetstr1.Show()

    End Sub

    Private Sub AssetReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssetReportToolStripMenuItem.Click
        Try
            capassetsr1.Close()
        Catch ex As Exception

        End Try
        ' The asset report screen is a separate form from assets1 and assetstr1, so all three can
        ' be open at the same time as MDI children.
        capassetsr1.MdiParent = Me
        capassetsr1.Show()
    End Sub

    Private Sub ExportForMobileEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportForMobileEditionToolStripMenuItem.Click
        Try
            backupsync1.Close()
        Catch ex As Exception

        End Try
        ' Export and import use two different screens, backupsync1 and backupsync2, and each is
        ' closed and reopened only from its own menu entry.
        backupsync1.MdiParent = Me
        backupsync1.Show()
    End Sub

    Private Sub ImportForMobileEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportForMobileEditionToolStripMenuItem.Click
        Try
            backupsync2.Close()
        Catch ex As Exception

        End Try
        backupsync2.MdiParent = Me
        backupsync2.Show()


    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Try
            sample1.Close()
        Catch ex As Exception

        End Try
        sample1.MdiParent = Me
        sample1.Show()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Try
            sample2.Close()
        Catch ex As Exception

        End Try
        sample2.MdiParent = Me
        sample2.Show()
    End Sub

    Private Sub BuddyReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuddyReportToolStripMenuItem.Click
        Try
            buddyr1.Close()
        Catch ex As Exception

        End Try
        buddyr1.MdiParent = Me
        buddyr1.Show()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The splash screen closes on the fifth tick. The timer is stopped, so TickCount does not
        ' grow any further.
        TickCount = TickCount + 1
        ' An equality test is enough here, because the timer is stopped on the same tick and
        ' TickCount never passes 5.
        If TickCount = 5 Then
            Timer1.Stop()
            ' The splash was shown with this form as its owner at load. Closing it here is the
            ' only place in this class that ends it.
            splash1.Close()
        End If
    End Sub

    Private Sub HelpMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenu.Click

    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Try
            ' ToolStripMenuItem20 opens this same seci1 screen. Choosing either entry closes a
            ' copy opened from the other one before showing it again.
            seci1.Close()
        Catch ex As Exception

        End Try
        seci1.MdiParent = Me
        seci1.Show()
    End Sub


    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        Try
            ' ToolStripMenuItem21 also opens NetPresentValueForm, so the two entries share one
            ' screen and one open copy.
            NetPresentValueForm.Close()
        Catch ex As Exception

        End Try
        NetPresentValueForm.MdiParent = Me
        NetPresentValueForm.Show()
    End Sub

    Private Sub NetPresentGainOrLossAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetPresentGainOrLossAnalysisToolStripMenuItem.Click
        Try
            sharesnetgla1.Close()
        Catch ex As Exception

        End Try
        sharesnetgla1.MdiParent = Me
        sharesnetgla1.Show()
    End Sub

    Private Sub JustMimicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JustMimicToolStripMenuItem.Click
        ' A new help form and a new helpall1 are made on every click. Unlike the MDI screens, no
        ' single shared copy is kept between clicks.
        Dim f3 As New contexthelp1
        Dim he1 As New helpall1
        ' The help text is shown in a modal dialog, which blocks the main window until it is
        ' closed.
        f3.RichTextBox1.Text = he1.getjustmimic1()
        f3.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        Try
            ' ToolStripMenuItem19 opens the same bsenseimport1 screen, so both entries lead to one
            ' import screen.
            bsenseimport1.Close()
        Catch ex As Exception

        End Try
        bsenseimport1.MdiParent = Me
        bsenseimport1.Show()
    End Sub

    Private Sub SearchByCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchByCodeToolStripMenuItem.Click
        Try
            ' The search by code and the search by name use two different screens, stockr1 and
            ' stockr2, so both searches can be open at once.
            stockr1.Close()
        Catch ex As Exception

        End Try
        stockr1.MdiParent = Me
        stockr1.Show()
    End Sub

    Private Sub SearchByNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchByNameToolStripMenuItem.Click
        Try
            stockr2.Close()
        Catch ex As Exception

        End Try
        stockr2.MdiParent = Me
        stockr2.Show()
    End Sub


    Private Sub UnzipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnzipToolStripMenuItem.Click

        Try
            zip1.Close()
        Catch ex As Exception

        End Try
        zip1.MdiParent = Me
        zip1.Show()
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click

    End Sub
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        Try
            ' AddStocksToolStripMenuItem also opens shares1. Either entry replaces a copy opened
            ' from the other.
            shares1.Close()
        Catch ex As Exception

        End Try
        shares1.MdiParent = Me
        shares1.Show()
    End Sub
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        Try
            ' ViewStocksToolStripMenuItem also opens sharesall1, so this entry and that one behave
            ' the same.
            sharesall1.Close()
        Catch ex As Exception

        End Try
        sharesall1.MdiParent = Me
        sharesall1.Show()
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Try
            ' This is the second entry that opens seci1; ToolStripMenuItem13 is the first.
            seci1.Close()
        Catch ex As Exception

        End Try
        seci1.MdiParent = Me
        seci1.Show()
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Try
            ' This is the second entry that opens bsenseimport1; ToolStripMenuItem16 is the first.
            bsenseimport1.Close()
        Catch ex As Exception

        End Try
        bsenseimport1.MdiParent = Me
        bsenseimport1.Show()
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Try
            ' This is the second entry that opens NetPresentValueForm; ToolStripMenuItem14 is the
            ' first.
            NetPresentValueForm.Close()
        Catch ex As Exception

        End Try
        NetPresentValueForm.MdiParent = Me
        NetPresentValueForm.Show()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Try
            ' PresentValueToolStripMenuItem opens this same PresentValueForm screen.
            PresentValueForm.Close()
        Catch ex As Exception

        End Try
        PresentValueForm.MdiParent = Me
        PresentValueForm.Show()
    End Sub
    Private Sub WebImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebImportToolStripMenuItem.Click
        ' The three lines are joined with vbNewLine into a single message. The handler only
        ' informs the user and starts no import.
        Dim st22 As String
        st22 = "WebImport uses a standard web browser to login to your bank and 'read' transactions from the web page."
        st22 = st22 + vbNewLine + "Your username and password never leaves your computer, so it is extremely secure (as secure as using netbanking otherwise)"
        st22 = st22 + vbNewLine + "WebImport is not available in lite or trial version."
        MsgBox(st22, MsgBoxStyle.Information, "Information")

    End Sub
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Show(Me) makes this form the owner of the splash, so the splash stays above it and is
        ' not an MDI child. Timer1 then counts ticks until Timer1_Tick closes it.
        splash1.Show(Me)
        Timer1.Start()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing the MDI parent also closes every open child screen, since they all belong to
        ' this window.
        Me.Close()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveToolStripButton.Click
        Dim sp1 As New savep1
        ' checkfitid1 runs first and takes no profile. The six loaders then run in this fixed
        ' order, each with the same My.Settings.profile name.
        sp1.checkfitid1()
        sp1.loadtr1(My.Settings.profile)
        sp1.loadtr11(My.Settings.profile)
        sp1.loadcategory1(My.Settings.profile)
        sp1.loadrules1(My.Settings.profile)
        sp1.loadtax1(My.Settings.profile)
        sp1.ReloadTaxRecords(My.Settings.profile)
        ' Nothing in this handler catches errors, so the message appears only when none of the
        ' seven calls above throws.
        MsgBox("Profile saved", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub ResetCategoriesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetCategoriesToolStripMenuItem.Click
        Dim ds1 As New DatabaseSeeder
        ' install1 runs before loaddefault1, and no confirmation is asked before the categories
        ' are reset.
        ds1.install1()
        ds1.loaddefault1()
        MsgBox("Categories reset", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click, NewToolStripButton.Click
        Try
            ' The New menu entry and the New toolbar button share this handler. Both open the
            ' loadprofile1 screen.
            loadprofile1.Close()
        Catch ex As Exception

        End Try
        loadprofile1.MdiParent = Me
        loadprofile1.Show()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        Try
            ' The Open menu entry and the Open toolbar button both open mergeprofile1.
            mergeprofile1.Close()
        Catch ex As Exception

        End Try
        mergeprofile1.MdiParent = Me
        mergeprofile1.Show()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        Try
            ' deleteprofilesall1 is only shown here. Any deleting happens inside that screen, not
            ' in this handler.
            deleteprofilesall1.Close()
        Catch ex As Exception

        End Try
        deleteprofilesall1.MdiParent = Me
        deleteprofilesall1.Show()
    End Sub

    Private Sub AddAccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddAccountsToolStripMenuItem.Click
        Try
            accounts1.Close()
        Catch ex As Exception

        End Try
        accounts1.MdiParent = Me
        accounts1.Show()
    End Sub

    Private Sub ViewOrEditAccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewOrEditAccountsToolStripMenuItem.Click
        Dim cb1 As New calcallbal1
        ' Unlike AddAccountsToolStripMenuItem, which shows the same accounts1 screen directly,
        ' this entry first runs updateaccts and only then shows the screen.
        cb1.updateaccts()
        Try
            accounts1.Close()
        Catch ex As Exception

        End Try
        accounts1.MdiParent = Me
        accounts1.Show()
    End Sub

    Private Sub AddTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTransactionsToolStripMenuItem.Click, EditTransactionsToolStripMenuItem.Click
        Try
            ' Add and Edit Transactions share this handler, so both open the same transall1
            ' screen.
            transall1.Close()
        Catch ex As Exception

        End Try
        transall1.MdiParent = Me
        transall1.Show()
    End Sub

    Private Sub QIFFormatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QIFFormatToolStripMenuItem.Click, MicrosoftMoneyExportToolStripMenuItem.Click
        Try
            ' Both import entries on this handler lead to the same qifimport1 screen.
            qifimport1.Close()
        Catch ex As Exception

        End Try
        qifimport1.MdiParent = Me
        qifimport1.Show()
    End Sub

    Private Sub StateBankOfIndiaFormatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StateBankOfIndiaFormatToolStripMenuItem.Click
        ' Each of the five entries that open upload1 writes both bank1 and rules1, so a value left
        ' by an earlier choice never carries over. The three bank formats set a bank code with
        ' rules1 empty. CSV sets rules1 to "CSV" with bank1 empty. Category rules set rules1 to
        ' "rules1".
        My.Settings.bank1 = "sbi"
        ' No My.Settings.Save call follows, so these two values change only in the in-memory
        ' settings, unlike the download folder saved by ConfigurationToolStripMenuItem.
        My.Settings.rules1 = ""
        Try
            upload1.Close()
        Catch ex As Exception

        End Try
        upload1.MdiParent = Me
        upload1.Show()
    End Sub

    Private Sub CitibankIndiaFormatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CitibankIndiaFormatToolStripMenuItem.Click
        My.Settings.bank1 = "citi"
        My.Settings.rules1 = ""
        Try
            upload1.Close()
        Catch ex As Exception

        End Try
        upload1.MdiParent = Me
        upload1.Show()
    End Sub

    Private Sub ICICIBankFormatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ICICIBankFormatToolStripMenuItem.Click
        My.Settings.bank1 = "icici"
        My.Settings.rules1 = ""
        Try
            upload1.Close()
        Catch ex As Exception

        End Try
        upload1.MdiParent = Me
        upload1.Show()
    End Sub

    Private Sub ExcelOrCSVFormatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelOrCSVFormatToolStripMenuItem.Click
        My.Settings.bank1 = ""
        ' CSV import sets bank1 to empty text, so no bank code from an earlier choice stays in
        ' place.
        My.Settings.rules1 = "CSV"
        Try
            upload1.Close()
        Catch ex As Exception

        End Try
        upload1.MdiParent = Me
        upload1.Show()
    End Sub

    Private Sub SpendingCategoryRulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpendingCategoryRulesToolStripMenuItem.Click
        My.Settings.bank1 = ""
        ' Rules import also reaches upload1. rules1 holds "rules1" rather than a format name.
        My.Settings.rules1 = "rules1"
        Try
            upload1.Close()
        Catch ex As Exception

        End Try
        upload1.MdiParent = Me
        upload1.Show()
    End Sub

    Private Sub TransactionCalendarByMonthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransactionCalendarByMonthToolStripMenuItem.Click
        Try
            calendarall1.Close()
        Catch ex As Exception

        End Try
        calendarall1.MdiParent = Me
        calendarall1.Show()
    End Sub

    Private Sub ViewExpenseReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewExpenseReportsToolStripMenuItem.Click
        Try
            expensereports1.Close()
        Catch ex As Exception

        End Try
        expensereports1.MdiParent = Me
        expensereports1.Show()
    End Sub

    Private Sub AddStocksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddStocksToolStripMenuItem.Click
        Try
            shares1.Close()
        Catch ex As Exception

        End Try
        shares1.MdiParent = Me
        shares1.Show()
    End Sub

    Private Sub ViewStocksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewStocksToolStripMenuItem.Click
        Try
            sharesall1.Close()
        Catch ex As Exception

        End Try
        sharesall1.MdiParent = Me
        sharesall1.Show()
    End Sub

    Private Sub PresentValueToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PresentValueToolStripMenuItem.Click
        Try
            PresentValueForm.Close()
        Catch ex As Exception

        End Try
        PresentValueForm.MdiParent = Me
        PresentValueForm.Show()
    End Sub

    Private Sub MyFriendsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyFriendsToolStripMenuItem.Click
        Try
            friendsall1.Close()
        Catch ex As Exception

        End Try
        friendsall1.MdiParent = Me
        friendsall1.Show()
    End Sub

    Private Sub AddTransactionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddTransactionsToolStripMenuItem1.Click, ViewTransactionsToolStripMenuItem.Click
        Try
            friendstradd1.Close()
        Catch ex As Exception

        End Try
        friendstradd1.MdiParent = Me
        friendstradd1.Show()
    End Sub

    Private Sub ImportTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportTransactionsToolStripMenuItem.Click
        Try
            friendsimporttr1.Close()
        Catch ex As Exception

        End Try
        friendsimporttr1.MdiParent = Me
        friendsimporttr1.Show()
    End Sub

    Private Sub ImportOnlineTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportOnlineTransactionsToolStripMenuItem.Click
        Try
            transimport.Close()
        Catch ex As Exception

        End Try
        transimport.MdiParent = Me
        transimport.Show()
    End Sub

    Private Sub CategoriesAndBudgetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoriesAndBudgetToolStripMenuItem.Click
        Try
            categoryall1.Close()
        Catch ex As Exception

        End Try
        categoryall1.MdiParent = Me
        categoryall1.Show()
    End Sub

    Private Sub ViewCategoryRulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCategoryRulesToolStripMenuItem.Click
        Try
            rules1.Close()
        Catch ex As Exception

        End Try
        rules1.MdiParent = Me
        rules1.Show()
    End Sub

    Private Sub TaxProvisionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxProvisionsToolStripMenuItem.Click
        Try
            tax1.Close()
        Catch ex As Exception

        End Try
        tax1.MdiParent = Me
        tax1.Show()
    End Sub

    Private Sub TaxRulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxRulesToolStripMenuItem.Click
        Try
            taxr1.Close()
        Catch ex As Exception

        End Try
        taxr1.MdiParent = Me
        taxr1.Show()
    End Sub

    Private Sub ViewTaxRulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewTaxRulesToolStripMenuItem.Click
        Try
            taxr11.Close()
        Catch ex As Exception

        End Try
        taxr11.MdiParent = Me
        taxr11.Show()
    End Sub

    Private Sub ViewRulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewRulesToolStripMenuItem.Click
        Try
            ViewEssentialsForm.Close()
        Catch ex As Exception

        End Try
        ViewEssentialsForm.MdiParent = Me
        ViewEssentialsForm.Show()
    End Sub

    Private Sub MyFamilyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyFamilyToolStripMenuItem.Click
        Try
            familyall1.Close()
        Catch ex As Exception

        End Try
        familyall1.MdiParent = Me
        familyall1.Show()
    End Sub

    Private Sub SpendingAnalyzerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpendingAnalyzerToolStripMenuItem.Click
        Try
            reportsall1.Close()
        Catch ex As Exception

        End Try
        ' The four report entries share reportsall1 and differ only in the report1 text: "Top
        ' Spending", "BVA", "Tax Analysis" or "Potential Savings". report1 is set after Close and
        ' before Show, so it is in place when the screen appears.
        reportsall1.report1 = "Top Spending"
        reportsall1.MdiParent = Me
        reportsall1.Show()
    End Sub

    Private Sub BudgetVsActualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BudgetVsActualToolStripMenuItem.Click
        Try
            reportsall1.Close()
        Catch ex As Exception

        End Try
        ' This entry selects the budget-against-actual report by setting report1 to "BVA".
        reportsall1.report1 = "BVA"
        reportsall1.MdiParent = Me
        reportsall1.Show()
    End Sub

    Private Sub MyDashboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyDashboardToolStripMenuItem.Click
        Try
            dashboardall1.Close()
        Catch ex As Exception

        End Try
        dashboardall1.MdiParent = Me
        dashboardall1.Show()
    End Sub

    Private Sub HistoricalExpenseAndCreditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoricalExpenseAndCreditToolStripMenuItem.Click
        Try
            histrical1.Close()
        Catch ex As Exception

        End Try
        histrical1.MdiParent = Me
        histrical1.Show()
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        Try
            affordall1.Close()
        Catch ex As Exception

        End Try
        affordall1.MdiParent = Me
        affordall1.Show()
    End Sub

    Private Sub TaxAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxAnalysisToolStripMenuItem.Click
        Try
            reportsall1.Close()
        Catch ex As Exception

        End Try
        ' Same reportsall1 screen as the other report entries, with report1 set to "Tax Analysis".
        reportsall1.report1 = "Tax Analysis"
        reportsall1.MdiParent = Me
        reportsall1.Show()
    End Sub

    Private Sub MyPotentialSavingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyPotentialSavingsToolStripMenuItem.Click
        Try
            reportsall1.Close()
        Catch ex As Exception

        End Try
        ' Same reportsall1 screen again, with report1 set to "Potential Savings".
        reportsall1.report1 = "Potential Savings"
        reportsall1.MdiParent = Me
        reportsall1.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Version.ToString gives all four parts of the assembly version separated by dots. The
        ' title comes from this form's Text.
        MsgBox(Me.Text & vbNewLine & "Version " & My.Application.Info.Version.ToString, MsgBoxStyle.Information, "About")
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click, HelpToolStripButton.Click
        Dim f3 As New contexthelp1
        Dim he1 As New helpall1
        Dim n1 As String = vbNewLine & vbNewLine & vbNewLine
        ' The eleven help sections are joined in a fixed order. Each pair is separated by n1,
        ' which is three line breaks, so two blank lines appear between sections. The last section
        ' is the same text that JustMimicToolStripMenuItem shows on its own.
        f3.RichTextBox1.Text = he1.getprofile1() & n1 & he1.importprofile() & n1 & he1.getbackup() & n1 & he1.newaccounts() & n1 & he1.editaccounts() & n1 & he1.addtransactions() & n1 & he1.edittransactions() & n1 & he1.mergesplittransall1() & n1 & he1.goalsall1() & n1 & he1.getbuddysplitall1() & n1 & he1.getjustmimic1()
        f3.ShowDialog()
    End Sub

    Private Sub ConfigurationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfigurationToolStripMenuItem.Click
        ' The current importdir1 is offered as the default answer. Cancel or an emptied box
        ' returns an empty string.
        Dim dir1 As String = InputBox("Folder where your bank statements are downloaded", "Configuration", My.Settings.importdir1)
        ' An empty answer leaves the stored folder unchanged and shows no message.
        If dir1 = "" Then Exit Sub
        ' Directory.Exists is False for a missing path and also for one that cannot be accessed.
        ' Either way the setting is kept as it was.
        If Not Directory.Exists(dir1) Then
            MsgBox("The folder " & dir1 & " does not exist.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' Unlike the bank and rules settings, the folder is saved at once with My.Settings.Save,
        ' so it is still set on the next start.
        My.Settings.importdir1 = dir1
        My.Settings.Save()
        MsgBox("Download folder set to " & dir1, MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' Cancel returns an empty string, which exits before activate1 is called. No failure
        ' message is shown in that case.
        Dim key1 As String = InputBox("Enter your licence key", "Activate Software")
        If key1 = "" Then Exit Sub
        If activate1(key1) Then
            MsgBox("Thank you. The software is activated.", MsgBoxStyle.Information, "Information")
        Else
            MsgBox("The licence key is not valid. The software is not activated.", MsgBoxStyle.Information, "Information")
        End If
    End Sub

    ''' <summary>
    ''' Keeps the key in license1 only when cedition1.checkedition passes it. A key that it cannot
    ''' decrypt fails too.
    ''' </summary>
    Public Function activate1(ByVal key1 As String) As Boolean
        ' activate1 is Public, so other code can activate with a key without this dialog. Its
        ' result is the same Boolean used for the messages above.
        Dim ce1 As New cedition1
        Dim ok1 As Boolean = False
        Try
            ' An exception from checkedition is swallowed, and ok1 stays False, so any throwing
            ' key counts as not valid.
            ok1 = ce1.checkedition(key1)
        Catch ex As Exception

        End Try
        If ok1 Then
            ' A rejected key never reaches license1, so an earlier valid key stays stored after a
            ' failed attempt.
            My.Settings.license1 = key1
            My.Settings.Save()
        End If
        Return ok1
    End Function

    ''' <summary>
    ''' Asks for the start and end of the period; False, after a message, unless both are dates.
    ''' </summary>
    Private Function askperiod1(ByVal title1 As String, ByRef dt1 As Date, ByRef dt2 As Date) As Boolean
        ' The defaults are 1 January and 31 December of the current year, shown in the current
        ' culture's short date form. Both prompts are always asked, even after the first one is
        ' cancelled.
        Dim a1 As String = InputBox("Start date of the period", title1, New Date(Now.Year, 1, 1).ToShortDateString)
        Dim a2 As String = InputBox("End date of the period", title1, New Date(Now.Year, 12, 31).ToShortDateString)
        ' A cancelled prompt returns an empty string, which IsDate rejects, so cancelling either
        ' box ends with the message and False.
        If Not (IsDate(a1) And IsDate(a2)) Then
            MsgBox("Please enter the start and end dates of the period.", MsgBoxStyle.Information, "Information")
            Return False
        End If
        ' CDate reads the text in the current culture. The dates are passed on as entered, and an
        ' end date earlier than the start is not changed.
        dt1 = CDate(a1)
        dt2 = CDate(a2)
        Return True
    End Function

    Private Sub EstimatedVsActualsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstimatedVsActualsToolStripMenuItem.Click
        Dim dt1, dt2 As Date
        ' askperiod1 shows its own message on bad input, so the caller only leaves when it returns
        ' False.
        If Not askperiod1("Saving Goal - Estimated vs Actuals", dt1, dt2) Then Exit Sub
        Dim sg1 As New savinggoal1
        MsgBox(sg1.estimated1(dt1, dt2), MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub ProjectedSavingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProjectedSavingsToolStripMenuItem.Click
        Dim dt1, dt2 As Date
        If Not askperiod1("Saving Goal - Projected Savings", dt1, dt2) Then Exit Sub
        Dim sg1 As New savinggoal1
        ' Now.Date is the current day with the time set to midnight. It is passed as the third
        ' argument next to the chosen period.
        MsgBox(sg1.projected1(dt1, dt2, Now.Date), MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub ReviewMyPlanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReviewMyPlanToolStripMenuItem.Click
        Dim dt1, dt2 As Date
        If Not askperiod1("Review My Plan", dt1, dt2) Then Exit Sub
        Dim sg1 As New savinggoal1
        MsgBox(sg1.reviewplan1(dt1, dt2), MsgBoxStyle.Information, "Information")
    End Sub

    ''' <summary>
    ''' Asks for each figure in turn. An answer that is empty or not a number stops with a message
    ''' and gives Nothing.
    ''' </summary>
    Private Function askfigures1(ByVal title1 As String, ByVal ParamArray prompts() As String) As Double()
        ' The array has one element per prompt. With no prompts, Dim figures1(-1) gives an empty
        ' array, and the loop below does not run.
        Dim figures1(prompts.Length - 1) As Double
        For i As Integer = 0 To prompts.Length - 1
            Dim a1 As String = InputBox(prompts(i), title1)
            ' Cancel gives an empty string, which IsNumeric rejects. The first bad answer stops
            ' the loop, so later prompts are never shown.
            If Not IsNumeric(a1) Then
                MsgBox(prompts(i) & ": please enter a number.", MsgBoxStyle.Information, "Information")
                Return Nothing
            End If
            ' CDbl converts in the current culture. The figures keep the order of the prompts,
            ' which the callers rely on by index.
            figures1(i) = CDbl(a1)
        Next
        Return figures1
    End Function

    Private Sub MySavingsCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MySavingsCalculatorToolStripMenuItem.Click
        ' f1(0) is the monthly saving, f1(1) the rate as a percent, as typed (for example 8, not
        ' 0.08), and f1(2) the number of years.
        Dim f1() As Double = askfigures1("My Savings Calculator", "Monthly saving", "Yearly interest rate (%)", "Years")
        If f1 Is Nothing Then Exit Sub
        Dim c1 As New calculators1
        ' The years figure is joined without formatting, so 10 shows as "10". Only the computed
        ' savings are formatted to two decimals.
        MsgBox("Your savings after " & f1(2) & " years: " & Format(c1.savings1(f1(0), f1(1), f1(2)), "0.00"), MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub MyTargetInvestmentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyTargetInvestmentToolStripMenuItem.Click
        Dim f1() As Double = askfigures1("My Target Investment", "Target amount", "Yearly return (%)", "Years")
        If f1 Is Nothing Then Exit Sub
        Dim c1 As New calculators1
        ' target1 takes the target, the yearly return in percent and the years, in that order. The
        ' target is also echoed back with two decimals.
        MsgBox("Invest " & Format(c1.target1(f1(0), f1(1), f1(2)), "0.00") & " every month to reach " & Format(f1(0), "0.00") & " in " & f1(2) & " years.", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub MyRetirementPlanningToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyRetirementPlanningToolStripMenuItem.Click
        ' The six answers are read by position: f1(0) is age, f1(1) is retirement age, f1(2) is
        ' life expectancy, f1(3) is monthly expenses, f1(4) is inflation and f1(5) is return.
        Dim f1() As Double = askfigures1("My Retirement Planning", "Your age", "Retirement age", "Life expectancy (age)", "Monthly expenses today", "Yearly inflation (%)", "Yearly return on your savings (%)")
        If f1 Is Nothing Then Exit Sub
        Dim c1 As New calculators1
        ' retirement1 gets only the first five figures. The return on savings is used only in the
        ' target1 call below.
        Dim corpus1 As Double = c1.retirement1(f1(0), f1(1), f1(2), f1(3), f1(4))
        ' The saving period is retirement age minus current age. For example, age 35 and
        ' retirement at 60 pass 25 years to target1 with the computed corpus as its target.
        MsgBox("You need " & Format(corpus1, "0.00") & " at retirement. Save " & Format(c1.target1(corpus1, f1(5), f1(1) - f1(0)), "0.00") & " every month until then.", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' For the EMI the term is in months. That differs from the savings and target calculators,
        ' which ask for years.
        Dim f1() As Double = askfigures1("EMI Calculator", "Loan amount", "Yearly interest rate (%)", "Months")
        If f1 Is Nothing Then Exit Sub
        Dim c1 As New calculators1
        MsgBox("Your EMI: " & Format(c1.emi1(f1(0), f1(1), f1(2)), "0.00"), MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub AmountToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmountToolStripMenuItem.Click
        ' This uses the same emi1 call as the EMI calculator. The months to be debt free take the
        ' place of the loan term.
        Dim f1() As Double = askfigures1("Debt Free Calculator", "Debt", "Yearly interest rate (%)", "Months to be debt free")
        If f1 Is Nothing Then Exit Sub
        Dim c1 As New calculators1
        MsgBox("Pay " & Format(c1.emi1(f1(0), f1(1), f1(2)), "0.00") & " every month to be debt free in " & f1(2) & " months.", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub MonthsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthsToolStripMenuItem.Click
        ' Here the third figure is the monthly payment, not a term. months1 turns it into a number
        ' of months.
        Dim f1() As Double = askfigures1("Debt Free Calculator", "Debt", "Yearly interest rate (%)", "Monthly payment")
        If f1 Is Nothing Then Exit Sub
        Dim c1 As New calculators1
        Dim m1 As Double = c1.months1(f1(0), f1(1), f1(2))
        ' An infinite result is read as a payment that never clears the debt, and it gets its own
        ' message instead of a number.
        If Double.IsInfinity(m1) Then
            MsgBox("Your monthly payment does not cover the interest: you will not be debt free.", MsgBoxStyle.Information, "Information")
        Else
            ' m1 is joined unformatted, so a fractional result shows all its digits rather than
            ' being rounded to whole months.
            MsgBox("You will be debt free in " & m1 & " months.", MsgBoxStyle.Information, "Information")
        End If
    End Sub

    Private Sub EstimateNetWorthToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstimateNetWorthToolStripMenuItem.Click
        Dim dw1 As New DatabaseWriter
        ' loadtbl1 runs before networth1, so the net worth is computed after that load has
        ' finished.
        dw1.loadtbl1()
        Dim c1 As New calculators1
        MsgBox("Your estimated net worth (account balances and present value of your stocks): " & Format(c1.networth1(), "0.00"), MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub PrintPreviewToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripButton.Click
        ' ActiveMdiChild is Nothing when no screen is open inside this window. The message is then
        ' shown and nothing is captured.
        Dim f1 As Form = Me.ActiveMdiChild
        If f1 Is Nothing Then
            MsgBox("Open a screen to preview it.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' The printer count is checked before the capture, so the preview dialog is never opened
        ' on a machine with no installed printer.
        If Printing.PrinterSettings.InstalledPrinters.Count = 0 Then
            MsgBox("No printer is installed. Install a printer to preview and print this screen.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' The screen is copied as it shows (Mono's DrawToBitmap draws only a form's background).
        Dim r1 As Rectangle = f1.Parent.RectangleToScreen(f1.Bounds)
        ' r1 is the child's outer bounds in screen coordinates. Bounds is relative to the MDI
        ' client that is its Parent, so the bitmap covers the whole child window, including its
        ' title bar and borders.
        printbmp1 = New Bitmap(r1.Width, r1.Height)
        ' CopyFromScreen copies the pixels that are visible at that place on screen. Anything
        ' lying over the child at that moment is copied with it.
        Graphics.FromImage(printbmp1).CopyFromScreen(r1.Location, Point.Empty, r1.Size)
        Dim pd1 As New Printing.PrintDocument
        ' printpage1 draws the printbmp1 field, so the capture above must be stored before the
        ' preview asks for a page. HasMorePages is never set, so the document is one page.
        AddHandler pd1.PrintPage, AddressOf printpage1
        Dim pp1 As New PrintPreviewDialog
        pp1.Document = pd1
        ' ShowDialog is modal. The preview raises PrintPage itself, and printing from the dialog
        ' uses the same handler.
        pp1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shared between the preview handler, which replaces it on each preview, and printpage1, which
    ''' only reads it.
    ''' </summary>
    Private printbmp1 As Bitmap

    ''' <summary>The screen is drawn at the top left margin, shrunk to fit the page when it is larger.</summary>
    Private Sub printpage1(ByVal sender As Object, ByVal ev As Printing.PrintPageEventArgs)
        ' k1 is the largest scale that fits both margin width and height, capped at 1 so a small
        ' capture is never enlarged. For example, a 1600 by 900 capture on 650 by 900 margins
        ' gives min(0.406, 1) = 0.406.
        Dim k1 As Double = Math.Min(1, Math.Min(ev.MarginBounds.Width / printbmp1.Width, ev.MarginBounds.Height / printbmp1.Height))
        ' With k1 = 0.406, the 1600 by 900 capture is drawn 650 by 366 at the top left margin
        ' corner. Its aspect ratio is kept because both sides use the same k1.
        ev.Graphics.DrawImage(printbmp1, ev.MarginBounds.X, ev.MarginBounds.Y, CInt(printbmp1.Width * k1), CInt(printbmp1.Height * k1))
    End Sub

    ''' <summary>
    ''' The add and view entries share this handler, and it only shows a message.
    ''' </summary>
    Private Sub AddFixedDepositsAndInvestmentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddFixedDepositsAndInvestmentsToolStripMenuItem.Click, ViewFixedDepositsAndInvestmentsToolStripMenuItem.Click
        Dim st22 As String
        st22 = "Fixed Deposits and Investments is not available in this edition."
        st22 = st22 + vbNewLine + "You can keep your stocks under My Stocks and your other assets under Capital Assets."
        MsgBox(st22, MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub FamilyFinancePlanningToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FamilyFinancePlanningToolStripMenuItem.Click
        Dim st22 As String
        st22 = "Family Finance Planning is not available in this edition."
        st22 = st22 + vbNewLine + "You can keep your family's details under Planning > My Family and plan incomes and expenses under Planning > Future Transactions."
        MsgBox(st22, MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub DeleteAllTransactionsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteAllTransactionsToolStripMenuItem1.Click
        ' Only a Yes answer deletes. No closes the box and changes nothing.
        If MsgBox("Delete all transactions?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Information") = MsgBoxResult.Yes Then
            Dim obj As New TransactionManager
            ' The statement has no WHERE clause, so every row of tr1 is removed. Account balances
            ' in tbalances1 are not touched here.
            obj.insertdata1("Delete from tr1")
            MsgBox("All Transactions Deleted", MsgBoxStyle.Information, "Information")
        End If
    End Sub

    ''' <summary>
    ''' Future Transactions and Short Term Planning share this handler and the futuretr1 screen.
    ''' </summary>
    Private Sub FutureTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FutureTransactionsToolStripMenuItem.Click, ShortTermPlanningToolStripMenuItem.Click
        Try
            futuretr1.Close()
        Catch ex As Exception

        End Try
        futuretr1.MdiParent = Me
        futuretr1.Show()
    End Sub

    Private Sub OneTimePaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OneTimePaymentToolStripMenuItem.Click
        Try
            bills1.Close()
        Catch ex As Exception

        End Try
        bills1.MdiParent = Me
        bills1.Show()
    End Sub

    Private Sub RecurringPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecurringPaymentToolStripMenuItem.Click
        Try
            billsr11.Close()
        Catch ex As Exception

        End Try
        billsr11.MdiParent = Me
        billsr11.Show()
    End Sub

    Private Sub NewExpenseReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewExpenseReportToolStripMenuItem.Click
        Try
            newexrep1.Close()
        Catch ex As Exception

        End Try
        newexrep1.MdiParent = Me
        newexrep1.Show()
    End Sub

    Private Sub ImportTransactionsToExpenseReportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportTransactionsToExpenseReportToolStripMenuItem1.Click
        Try
            importexrep1.Close()
        Catch ex As Exception

        End Try
        importexrep1.MdiParent = Me
        importexrep1.Show()
    End Sub

    Private Sub MergeOrSplitTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MergeOrSplitTransactionsToolStripMenuItem.Click
        Try
            mergesplit1.Close()
        Catch ex As Exception

        End Try
        mergesplit1.MdiParent = Me
        mergesplit1.Show()
    End Sub

    Private Sub OFXFormatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OFXFormatToolStripMenuItem.Click
        Try
            ofximport1.Close()
        Catch ex As Exception

        End Try
        ofximport1.MdiParent = Me
        ofximport1.Show()
    End Sub

    Private Sub ViewAndManageMyStatementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewAndManageMyStatementsToolStripMenuItem.Click
        Try
            statements1.Close()
        Catch ex As Exception

        End Try
        statements1.MdiParent = Me
        statements1.Show()
    End Sub

    Private Sub AddRulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddRulesToolStripMenuItem.Click
        Try
            essentialsadd1.Close()
        Catch ex As Exception

        End Try
        essentialsadd1.MdiParent = Me
        essentialsadd1.Show()
    End Sub
End Class
''' <summary>
''' Imports QIF text into the SQL Server Compact database named by Test11ConnectionString: accounts
''' go to tbalances1, categories to category1 and transactions to tr1. Each method opens its own
''' connection, so an import that stops part way keeps the rows already written.
''' </summary>
Public Class qifall1
    ''' <summary>
    ''' The account names of tbalances1 are added to the combo box.
    ''' </summary>
    Public Sub loadaccounts1(ByVal combobox1 As ComboBox)
        ' The Using block disposes the connection even when a read throws. The explicit Close
        ' below then only runs on success.
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlCeCommand
            sc1.Connection = c1
            sc1.CommandText = "Select name1 from tbalances1"
            Dim r1 As SqlCeDataReader = sc1.ExecuteReader
            While r1.Read
                ' Names are appended and the box is never cleared here, so calling this twice on
                ' the same combo box lists every account twice. A null name becomes an empty item.
                combobox1.Items.Add(r1.GetValue(0).ToString())
            End While
            r1.Close()
            c1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' This adds balance to the stored balance only when the stored date is earlier than date1, and
    ''' moves the stored date forward. For example, 1000 stored on 1/1 plus 200 dated 1/2 gives 1200
    ''' dated 1/2. When the date is the same or earlier, nothing changes.
    ''' </summary>
    Public Sub updatebalance1(ByVal balance As Double, ByVal date1 As String, ByVal accounts1 As String)
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlCeCommand
            sc1.Connection = c1
            Dim cnt As Integer = 0
            sc1.CommandText = "Select balance,date1 from tbalances1 where name1=@name1"
            ' A Nothing account name is sent as an empty string, so the lookup then matches rows
            ' whose name1 is empty.
            sc1.Parameters.AddWithValue("@name1", If(accounts1, ""))
            Dim r1 As SqlCeDataReader
            r1 = sc1.ExecuteReader
            ' Every row with this name1 is checked. Each row whose date is earlier triggers its
            ' own update through a separate connection opened by insertdata112.
            While r1.Read
                If Convert.ToDateTime(r1.GetValue(1)) < Convert.ToDateTime(date1) Then
                    Dim balance1 As Double = Convert.ToDouble(r1.GetValue(0)) + balance

                    Dim sql1 As String
                    sql1 = "Update tbalances1 set balance=@p0, date1=@p1 where name1=@p2"
                    ' The update is keyed on name1 alone, so it writes the new balance and date to
                    ' every row carrying that name. Both values are sent as current-culture text.
                    insertdata112(sql1, CStr(balance1), CStr(Convert.ToDateTime(date1)), accounts1)

                End If
            End While
            r1.Close()
            c1.Close()
        End Using
    End Sub


    ''' <summary>
    ''' This tries to add the account as a new row. Any insert failure is treated as an existing
    ''' account, and the balance is added through updatebalance1 instead.
    ''' </summary>
    Public Sub checkaccounts1(ByVal accounts1 As String, ByVal balance As Double, ByVal type1 As String, ByVal date1 As String)
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlCeCommand
            sc1.Connection = c1
            Dim cnt As Integer = 0
            ' name1, type1, balance and date1 are all sent as text. The balance goes through CStr
            ' in the current culture.
            sc1.CommandText = "Insert into tbalances1(name1,type1,balance,date1) values(@name1,@type1,@balance,@date1)"
            sc1.Parameters.AddWithValue("@name1", If(accounts1, ""))
            sc1.Parameters.AddWithValue("@type1", If(type1, ""))
            sc1.Parameters.AddWithValue("@balance", CStr(balance))
            ' date1 is converted before the Try, so an unreadable date throws out of
            ' checkaccounts1 before either the insert or updatebalance1 runs.
            sc1.Parameters.AddWithValue("@date1", CStr(Convert.ToDateTime(date1)))
            Try
                sc1.ExecuteNonQuery()
            Catch ex As Exception
                ' For an existing account, the balance and date are applied only if the stored
                ' date is earlier, as updatebalance1 requires.
                updatebalance1(balance, date1, accounts1)
            End Try
            c1.Close()
        End Using
    End Sub


    ''' <summary>
    ''' New categories get a budget of '1200'. Insert failures are ignored so that repeated L lines
    ''' do not stop the import.
    ''' </summary>
    Public Sub checkcategory1(ByVal category1 As String)
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlCeCommand
            sc1.Connection = c1
            Dim cnt As Integer = 0
            sc1.CommandText = "Select max(id) from tr1"
            ' Only this second CommandText is executed.
            sc1.CommandText = "Insert into category1(category,budget) values(@category,'1200')"
            sc1.Parameters.AddWithValue("@category", If(category1, ""))
            Try
                sc1.ExecuteNonQuery()
            Catch ex As Exception

            End Try
            c1.Close()

        End Using
    End Sub
    ''' <summary>
    ''' This returns the highest tr1 id, or 0 when there is none or it cannot be converted.
    ''' </summary>
    Public Function getidcnt1() As Integer
        Dim sc1 As SqlCeCommand
        Dim sdr1 As SqlCeDataReader
        Using c1 As New SqlCeConnection
        c1.ConnectionString = My.Settings.Test11ConnectionString
        c1.Open()
        sc1 = New SqlCeCommand
        sc1.Connection = c1
        Dim cnt As Integer = 0
        sc1.CommandText = "Select max(id) from tr1"
        sdr1 = sc1.ExecuteReader
        While sdr1.Read
            Try
                cnt = Convert.ToInt32(sdr1.GetValue(0))
            Catch ex As Exception

            End Try

        End While
        sdr1.Close()
        c1.Close()
        ' Returning inside the Using block still disposes the connection. cnt is 0 unless a
        ' readable max(id) was found.
        Return cnt
        End Using
    End Function
    ''' <summary>
    ''' The file is read line by line. The first character of each line selects the field, and each
    ''' record is written as it ends.
    ''' </summary>
    Public Sub readfile1(ByVal str1 As String, ByVal bank1 As String, ByVal accounts1 As String)
        ' Transactions are filed under the account passed in until an "Opening Balance" record
        ' replaces accountname1 with its own account.
        Dim accountname1 As String = accounts1
        Dim emailaddress As String = ""
        Dim category1 As String
        Dim billpayee As String = ""
        ' balance starts at 0 and is overwritten by each T line. A record without a T line uses
        ' the amount left from the record before it.
        Dim balance As Double = 0
        Dim type1 As String
        Dim number1 As String
        Dim date1 As String
        Dim bb1 As Boolean = False

        ' The reader is opened before the Try. A file that cannot be opened throws before any row
        ' is written, and the Finally does not run.
        Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(str1)
        Try
        ' When tr1 is empty, max(id) is null, the conversion fails and getidcnt1 returns 0, so the
        ' first fitid is 1.
        Dim cnt As Integer = getidcnt1() + 1
        ' Peek returns -1 at the end of the stream, so the loop reads every line, including a last
        ' line without a line break.
        While sr.Peek <> -1
            Dim str2 As String = sr.ReadLine()

            ' Replace removes every "C" in the line, not only the first. For example, "CX" gives
            ' "X", but "CRC" gives "R".
            If str2.StartsWith("C") Then
                emailaddress = str2.Replace("C", "")
            End If
            ' The text after "!Type:" becomes the account type, which is only used when an opening
            ' balance creates an account.
            If str2.StartsWith("!") Then
                ' For example, "!Type:Bank" gives "Bank". A "!" line without that prefix, such as
                ' "!Account", keeps its whole text.
                type1 = str2.Replace("!Type:", "")
            End If
            ' As with C, every "N" in the line is removed, not just the leading one.
            If str2.StartsWith("N") Then
                number1 = str2.Replace("N", "")
            End If
            ' Every L line tries to add its category, so the same category is offered many times.
            If str2.StartsWith("L") Then
                ' Mid from position 2 drops only the leading L. For example, "LFood" gives "Food",
                ' and "L[Savings]" keeps its brackets until an opening balance strips them.
                category1 = Mid(str2, 2)
                checkcategory1(category1)
            End If

            If str2.StartsWith("T") Then
                ' Every "T" is removed and the rest is parsed in the current culture. For example,
                ' "T-1,250.00" gives -1250 where the comma groups thousands. A T line that is not
                ' a number throws and ends the import, and the Finally still closes the reader.
                balance = Convert.ToDouble(str2.Replace("T", ""))
            End If
            If str2.StartsWith("P") Then
                ' P and M text are joined with no separator, and apostrophes are removed. For
                ' example, "PShop" then "MRent" gives "ShopRent".
                billpayee += Mid(str2, 2)
                If billpayee.Contains("'") Then
                    billpayee = billpayee.Replace("'", "")
                End If
            End If
            If str2.StartsWith("M") Then
                billpayee += Mid(str2, 2)
                If billpayee.Contains("'") Then
                    billpayee = billpayee.Replace("'", "")
                End If
            End If
            If str2.StartsWith("D") Then
                ' Apostrophes in the date become slashes, so "D1/5'14" turns into "1/5/14" before
                ' conversion.
                date1 = str2.Replace("D", "").Replace("'", "/")
            End If
            ' A "^" line ends one record, and the fields gathered since the last "^" are used
            ' here. Fields that a record does not set keep their values from earlier records.
            If str2.StartsWith("^") Then
                If bank1 = "India" Then
                End If
                ' An "Opening Balance" record creates or updates the account, and sets
                ' accountname1 for every later transaction. An "L" line must come before this
                ' record, because category1 is read here without a null check.
                If billpayee = "Opening Balance" Then
                    ' The brackets are removed, so "[Savings]" becomes account "Savings". The
                    ' record's T amount becomes that account's balance and its D line its date.
                    checkaccounts1(category1.Replace("[", "").Replace("]", ""), balance, type1, date1)
                    ' From here on, every transaction is stored under this account. An opening
                    ' balance record takes no fitid, so cnt is not advanced.
                    accountname1 = category1.Replace("[", "").Replace("]", "")
                    billpayee = ""
                Else
                    Dim deletestring As String
                    Dim sqlstring As String
                    Dim deletevalues() As String
                    Dim sqlvalues() As String
                    ' A positive amount is stored in credit1 with amount '0'. Otherwise the sign
                    ' is flipped and it goes in amount with credit1 '0'. For example, T-250.00
                    ' stores amount 250, and T300 stores credit1 300.
                    If balance > 0 Then
                        ' A zero amount fails this test and takes the second branch, where it is
                        ' stored in amount.
                        deletestring = "delete from tr1 where payee=@p0 and date=@p1 and amount='0' and credit1=@p2"
                        deletevalues = New String() {billpayee, date1, CStr(balance)}
                        sqlstring = "insert into tr1 (payee,date,amount,credit1,accounts1,fitid,category) values(@p0,@p1,'0',@p2,@p3,@p4,@p5)"
                        ' The order of sqlvalues matches @p0 to @p5: payee, converted date,
                        ' credit, account, fitid and category.
                        sqlvalues = New String() {billpayee, CStr(Convert.ToDateTime(date1)), CStr(balance), accountname1, cnt.ToString, category1}
                    Else
                        ' balance is negated in place, so a negative T value is stored as a
                        ' positive amount.
                        balance = -balance
                        deletestring = "delete from tr1 where payee=@p0 and date=@p1 and amount=@p2 and credit1='0'"
                        deletevalues = New String() {billpayee, date1, CStr(balance)}
                        sqlstring = "insert into tr1 (payee,date,amount,credit1,accounts1,fitid,category) values(@p0,@p1,@p2,'0',@p3,@p4,@p5)"
                        sqlvalues = New String() {billpayee, CStr(Convert.ToDateTime(date1)), CStr(balance), accountname1, cnt.ToString, category1}
                    End If
                    ' Any row with the same payee, date and value is deleted before the insert. A
                    ' failing delete is ignored and the insert still runs.
                    Try
                        ' insertdata112 binds deletevalues to @p0, @p1 and @p2 in array order,
                        ' matching the placeholders in deletestring.
                        insertdata112(deletestring, deletevalues)
                    Catch ex As Exception

                    End Try
                    Try
                    Catch ex As Exception

                    End Try
                    ' This insert is not wrapped in a Try, so a failure here ends the whole
                    ' import.
                    insertdata112(sqlstring, sqlvalues)
                    ' Each inserted transaction takes the next fitid, counted up from the highest
                    ' id read once at the start.
                    cnt += 1
                    ' P and M lines append to billpayee, so it must be cleared after every record.
                    billpayee = ""
                End If
            End If
            If bb1 Then
            End If
        End While
        Finally
            ' The reader is closed whether or not the loop finishes without an exception.
            sr.Close()
        End Try
    End Sub
    ''' <summary>
    ''' This runs the given SQL text as it is, with no parameters.
    ''' </summary>
    Public Sub insertdata111(ByVal str1 As String)
        ' Each call opens and closes its own connection. The text is run as one statement, and the
        ' affected row count is not returned.
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim s3 As New SqlCeCommand
            s3.Connection = c1
            s3.CommandText = str1
            s3.ExecuteNonQuery()
            c1.Close()
        End Using
    End Sub

    Private Sub insertdata112(ByVal str1 As String, ByVal ParamArray values() As String)
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim s3 As New SqlCeCommand
            s3.Connection = c1
            s3.CommandText = str1
            ' Every value is sent as a string, so numbers and dates reach the database in their
            ' current-culture text form.
            For i As Integer = 0 To values.Length - 1
                s3.Parameters.AddWithValue("@p" & i, If(values(i), ""))
            Next
            ' The row count from ExecuteNonQuery is ignored. An exception reaches the caller,
            ' where readfile1 and updatebalance1 let it pass up.
            s3.ExecuteNonQuery()
            c1.Close()
        End Using
    End Sub


End Class
