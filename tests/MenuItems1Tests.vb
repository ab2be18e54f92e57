''' <summary>
''' Delete All Transactions, Future Transactions, Bills, Expense Report, Merge or Split, OFX import,
''' My Statements and Essentials rules: the menu items of MDIParent1 that had no screen.
''' </summary>
Public Class MenuItems1Tests
    ''' <summary>
    ''' Builds MDIParent1 directly with New, without the application start-up or splash screen, so
    ''' each test gets a plain main window to click menus on.
    ''' </summary>
    Private Shared Function StartMainForm() As calnevel.MDIParent1
        Dim f As New calnevel.MDIParent1
        f.Show()
        Harness.Pump(50)
        Return f
    End Function

    ''' <summary>
    ''' Returns the first MDI child of type T after the click has had time to open it; First throws
    ''' InvalidOperationException when no such child exists, so a menu item that opens nothing fails
    ''' the test there.
    ''' </summary>
    Private Shared Function Child(Of T As Form)(ByVal f As calnevel.MDIParent1) As T
        Harness.Pump(50)
        Return f.MdiChildren.OfType(Of T)().First()
    End Function

    ''' <summary>
    ''' Runs a query on the application's own connection string into a new DataTable; the adapter
    ''' opens and closes the connection itself during Fill.
    ''' </summary>
    Private Shared Function Rows(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using a1 As New SqlCeDataAdapter(sql, calnevel.My.MySettings.Default.Test11ConnectionString)
            a1.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Inserts a transaction with category Misc and a fresh GUID as fitid, so rows added by the
    ''' tests never share a fitid.
    ''' </summary>
    Private Shared Sub AddTr1(ByVal payee As String, ByVal d As Date, ByVal amount As Double, ByVal credit As Double, ByVal account As String)
        Harness.Exec("insert into tr1 (payee,category,date,amount,credit1,accounts1,fitid) values(@p0,'Misc',@p1,@p2,@p3,@p4,@p5)", payee, d, amount, credit, account, Guid.NewGuid().ToString())
    End Sub

    ''' <summary>Checks the Select box (the first column) of the rows of these payees only.</summary>
    Private Shared Sub SelectRows(ByVal grid As DataGridView, ByVal ParamArray payees() As String)
        ' Every row is set, true for the listed payees and false for the rest, so a selection left
        ' from an earlier call is cleared before the next action.
        For Each r As DataGridViewRow In grid.Rows
            r.Cells(0).Value = payees.Contains(r.Cells("payee").Value.ToString())
        Next
    End Sub

    Private Shared Function Total(ByVal column As String) As Double
        ' Coalesce turns the sum of an empty table into 0 instead of DBNull, which CDbl cannot
        ' convert; the column name is pasted into the SQL, so only column names may be passed.
        Return CDbl(Rows("select coalesce(sum(" & column & "),0) from tr1").Rows(0)(0))
    End Function

    Public Sub TestDeleteAllTransactionsOnlyWhenConfirmed()
        AddTr1("Rent", #1/5/2024#, 900, 0, "Bank")
        AddTr1("Salary", #1/6/2024#, 0, 3000, "Bank")
        Dim f As calnevel.MDIParent1 = StartMainForm()
        ' The No answer is queued before the click so that the confirmation asked by Delete All
        ' Transactions receives it; both rows must survive, and only the later Yes empties tr1.
        Harness.Answers.Enqueue(DialogResult.No)
        f.DeleteAllTransactionsToolStripMenuItem1.PerformClick()
        Harness.Same(2, Rows("select id from tr1").Rows.Count, "No keeps the transactions")
        Harness.Answers.Enqueue(DialogResult.Yes)
        f.DeleteAllTransactionsToolStripMenuItem1.PerformClick()
        Harness.Same(0, Rows("select id from tr1").Rows.Count, "Yes deletes every transaction")
    End Sub

    Public Sub TestFutureTransactionsSavedWithRulesAndDeleted()
        ' The rules1 row maps Rent to Housing; the typed row has no category, so Housing in tr11
        ' shows that saving looks payees up in rules1.
        Harness.Exec("insert into rules1 (payee,category) values('Rent','Housing')")
        Dim f As calnevel.MDIParent1 = StartMainForm()
        f.ShortTermPlanningToolStripMenuItem.PerformClick()
        Dim ft As calnevel.futuretr1 = Child(Of calnevel.futuretr1)(f)
        Harness.TypeRow(ft.DataGridView1, "Rent", "03/01/2030", "900")
        ft.Button1.PerformClick()
        Dim dt As DataTable = Rows("select payee, category, amount from tr11")
        Harness.Same(1, dt.Rows.Count, "planned row saved")
        Harness.Same("Housing", dt.Rows(0)("category"), "rules re-applied")
        ' Column 6 of the futuretr1 grid is its Delete column; clicking it on row 0 must remove
        ' the saved row from tr11.
        Harness.ClickCell(ft.DataGridView1, 6, 0)
        Harness.Same(0, Rows("select id from tr11").Rows.Count, "deleted through the Delete column")
    End Sub

    Public Sub TestBillsOneTimeAndRecurringSavedAndDeleted()
        Dim f As calnevel.MDIParent1 = StartMainForm()
        f.OneTimePaymentToolStripMenuItem.PerformClick()
        Dim b1 As calnevel.bills1 = Child(Of calnevel.bills1)(f)
        Harness.TypeRow(b1.DataGridView1, "Power", "02/10/2030", "80")
        b1.Button1.PerformClick()
        Harness.Same("Power", Rows("select payee from billesotf1").Rows(0)(0), "one time payment saved")
        ' Column 4 is the Delete column of the one-time grid, while the recurring grid below uses
        ' column 3.
        Harness.ClickCell(b1.DataGridView1, 4, 0)
        Harness.Same(0, Rows("select id from billesotf1").Rows.Count, "one time payment deleted")

        f.RecurringPaymentToolStripMenuItem.PerformClick()
        Dim b2 As calnevel.billsr11 = Child(Of calnevel.billsr11)(f)
        Harness.TypeRow(b2.DataGridView1, "Phone", "5")
        b2.Button1.PerformClick()
        ' The recurring grid takes only a payee and a day of the month; the day comes back from
        ' billsr1 as the number 5.
        Harness.Same(5, Rows("select day from billsr1 where payee='Phone'").Rows(0)(0), "recurring payment saved")
        Harness.ClickCell(b2.DataGridView1, 3, 0)
        Harness.Same(0, Rows("select id from billsr1").Rows.Count, "recurring payment deleted")
    End Sub

    Public Sub TestExpenseReportCreatedFilledAndViewed()
        AddTr1("Hotel", #1/5/2024#, 250, 0, "Card")
        AddTr1("Grocer", #1/6/2024#, 40, 0, "Card")
        Dim f As calnevel.MDIParent1 = StartMainForm()
        f.NewExpenseReportToolStripMenuItem.PerformClick()
        Dim n1 As calnevel.newexrep1 = Child(Of calnevel.newexrep1)(f)
        ' The report name typed here is stored in tbletr1, and importexrep1 must then offer it in
        ' its combo box.
        Harness.TypeRow(n1.DataGridView1, "Trip")
        n1.Button1.PerformClick()
        Harness.Same("Trip", Rows("select name1 from tbletr1").Rows(0)(0), "report name saved")

        f.ImportTransactionsToExpenseReportToolStripMenuItem1.PerformClick()
        Dim i1 As calnevel.importexrep1 = Child(Of calnevel.importexrep1)(f)
        Harness.Same("Trip", i1.ComboBox1.Text, "report offered")
        SelectRows(i1.DataGridView1, "Hotel")
        i1.Button1.PerformClick()
        ' View Expense Reports reads the report through expenser1.
        Dim e1 As New calnevel.expenser1
        e1.loadreports("Trip")
        Dim dt As DataTable = Rows("select payee, amount from temptblerep1")
        ' Exactly one row proves Grocer, left unselected, was not added to the report.
        Harness.Same(1, dt.Rows.Count, "one transaction in the report")
        Harness.Same("Hotel", dt.Rows(0)("payee"), "the chosen transaction")
    End Sub

    Public Sub TestMergeOrSplitKeepsTotals()
        AddTr1("Atm", #1/10/2024#, 100, 0, "Bank")
        AddTr1("Shop1", #1/11/2024#, 30, 0, "Bank")
        AddTr1("Shop2", #1/12/2024#, 20, 0, "Bank")
        ' Old lies outside the January range, so the grid loaded by Button1 holds only the other
        ' three rows.
        AddTr1("Old", #6/1/2023#, 5, 0, "Bank")
        Dim f As calnevel.MDIParent1 = StartMainForm()
        f.MergeOrSplitTransactionsToolStripMenuItem.PerformClick()
        Dim m1 As calnevel.mergesplit1 = Child(Of calnevel.mergesplit1)(f)
        m1.DateTimePicker1.Value = #1/1/2024#
        m1.DateTimePicker2.Value = #1/31/2024#
        m1.Button1.PerformClick()
        Harness.Same(3, m1.DataGridView1.Rows.Count, "transactions of the date range")

        SelectRows(m1.DataGridView1, "Atm")
        m1.ComboBox1.Text = "Taxi"
        m1.DateTimePicker3.Value = #1/10/2024#
        m1.TextBox1.Text = "40"
        ' Splitting 40 out of Atm's 100 leaves Atm at 60 and adds a Taxi row of 40 on the same
        ' date and account.
        m1.Button2.PerformClick()
        Harness.Same(60, CDbl(Rows("select amount from tr1 where payee='Atm'").Rows(0)(0)), "split leaves the rest")
        Dim taxi As DataTable = Rows("select amount, accounts1, date from tr1 where payee='Taxi'")
        Harness.Same(40, CDbl(taxi.Rows(0)("amount")), "split part")
        Harness.Same("Bank", taxi.Rows(0)("accounts1"), "split part in the same account")

        SelectRows(m1.DataGridView1, "Shop1", "Shop2")
        m1.ComboBox1.Text = "Shop"
        ' Merging Shop1 (30) and Shop2 (20) deletes both and adds one Shop row of 50.
        m1.Button3.PerformClick()
        Harness.Same(0, Rows("select id from tr1 where payee in ('Shop1','Shop2')").Rows.Count, "merged rows removed")
        Harness.Same(50, CDbl(Rows("select amount from tr1 where payee='Shop'").Rows(0)(0)), "merged amount")
        ' 60 + 40 + 50 + 5 = 155, the same as the starting 100 + 30 + 20 + 5, so neither action
        ' created or lost money.
        Harness.Same(155, Total("amount"), "expense total unchanged")
    End Sub

    Public Sub TestMergeOrSplitRefusesCreditsAndOversizedSplit()
        AddTr1("Shop1", #1/11/2024#, 30, 0, "Bank")
        AddTr1("Refund", #1/12/2024#, 0, 25, "Bank")
        Dim f As calnevel.MDIParent1 = StartMainForm()
        f.MergeOrSplitTransactionsToolStripMenuItem.PerformClick()
        Dim m1 As calnevel.mergesplit1 = Child(Of calnevel.mergesplit1)(f)
        m1.DateTimePicker1.Value = #1/1/2024#
        m1.DateTimePicker2.Value = #1/31/2024#
        m1.Button1.PerformClick()
        m1.ComboBox1.Text = "Shop"
        SelectRows(m1.DataGridView1, "Shop1", "Refund")
        ' The merge includes the Refund credit and must be refused; the split of Refund below must
        ' be refused for the same reason.
        m1.Button3.PerformClick()
        SelectRows(m1.DataGridView1, "Refund")
        m1.TextBox1.Text = "10"
        m1.Button2.PerformClick()
        ' Exactly two credit messages, one for the merge and one for the split.
        Harness.Same(2, Harness.Messages.Where(Function(x) x.Contains("does not work for credit amounts")).Count(), "credits refused for merge and split")
        SelectRows(m1.DataGridView1, "Shop1")
        m1.TextBox1.Text = "30"
        ' Splitting all 30 of Shop1's 30 is refused; the split amount must be strictly below the
        ' transaction amount.
        m1.Button2.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("less than the transaction amount"), "split of the whole amount refused")
        Harness.Same(2, Rows("select id from tr1").Rows.Count, "nothing changed")
        ' Refund has amount 0 and credit 25, so the expense total stays at Shop1's 30 only if
        ' nothing was split or merged.
        Harness.Same(30, Total("amount"), "expenses unchanged")
    End Sub

    Public Sub TestOfxImportIntoChosenAccount()
        Harness.Exec("insert into tbalances1 (name1,type1,balance,date1) values('Checking','Bank',0,@p0)", #1/1/2024#)
        Dim f As calnevel.MDIParent1 = StartMainForm()
        f.OFXFormatToolStripMenuItem.PerformClick()
        Dim o1 As calnevel.ofximport1 = Child(Of calnevel.ofximport1)(f)
        o1.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "menuitems1", "statement1.ofx")
        o1.ComboBox1.SelectedItem = "Checking"
        o1.Button2.PerformClick()
        ' Ordered by date, so row 0 is the 15 January debit and row 1 the salary credit.
        Dim dt As DataTable = Rows("select payee, date, amount, credit1, accounts1, fitid from tr1 order by date")
        Harness.Same(2, dt.Rows.Count, "transactions imported")
        Harness.Same("GROCER & CO", dt.Rows(0)("payee"), "NAME as payee")
        Harness.Same(#1/15/2024#, CDate(dt.Rows(0)("date")), "DTPOSTED date")
        Harness.Same(45.5, CDbl(dt.Rows(0)("amount")), "debit as expense")
        Harness.Same(0, CDbl(dt.Rows(0)("credit1")), "debit has no credit")
        Harness.Same("2024011501", dt.Rows(0)("fitid"), "FITID kept")
        Harness.Same("SALARY", dt.Rows(1)("payee"), "MEMO when no NAME")
        Harness.Same(1200, CDbl(dt.Rows(1)("credit1")), "credit")
        Harness.Same(0, CDbl(dt.Rows(1)("amount")), "credit has no expense")
        Harness.Same("Checking", dt.Rows(1)("accounts1"), "chosen account")
        Dim b As DataTable = Rows("select balance, date1 from tbalances1")
        ' The balance is replaced by the statement's figure and dated from it, not added to the
        ' existing 0.
        Harness.Same(1154.5, CDbl(b.Rows(0)("balance")), "ledger balance, not the available one")
        Harness.Same(#1/31/2024#, CDate(b.Rows(0)("date1")), "balance date")
        Harness.Check(f.MdiChildren.OfType(Of calnevel.transall1)().Any(), "transactions shown")
    End Sub

    Public Sub TestOfxImportSkipsKnownFitidsInXmlFile()
        Harness.Exec("insert into tbalances1 (name1,type1,balance,date1) values('Checking','Bank',0,@p0)", #1/1/2024#)
        ' readofx1 is called directly without showing the form; the first call loads statement1,
        ' whose two transactions the previous test checks.
        Dim o1 As New calnevel.ofximport1
        o1.readofx1(IO.Path.Combine(Harness.DataDir, "menuitems1", "statement1.ofx"), "Checking")
        ' readofx1 returns the count of rows it added; 1 here means the FITIDs already stored from
        ' statement1 were skipped.
        Harness.Same(1, o1.readofx1(IO.Path.Combine(Harness.DataDir, "menuitems1", "statement2.ofx"), "Checking"), "only the new FITID added")
        Dim dt As DataTable = Rows("select payee, date, amount from tr1 where fitid='2024020301'")
        Harness.Same("CAFE", dt.Rows(0)("payee"), "payee of the closed NAME tag")
        Harness.Same(#2/3/2024#, CDate(dt.Rows(0)("date")), "date with time and zone")
        Harness.Same(8.25, CDbl(dt.Rows(0)("amount")), "expense")
        ' Two rows from statement1 plus the one new row from statement2 make 3.
        Harness.Same(3, Rows("select id from tr1").Rows.Count, "no duplicate")
    End Sub

    Public Sub TestStatementsShowAccountAndDeleteFromTr1Only()
        Harness.Exec("insert into tbalances1 (name1,type1,balance,date1) values('Bank','Bank',500,@p0)", #1/1/2024#)
        ' The Card account and its Books row must stay out of the grid when Bank is chosen.
        Harness.Exec("insert into tbalances1 (name1,type1,balance,date1) values('Card','Card',-50,@p0)", #1/1/2024#)
        AddTr1("Rent", #1/5/2024#, 900, 0, "Bank")
        AddTr1("Gas", #1/6/2024#, 60, 0, "Bank")
        AddTr1("Books", #1/7/2024#, 30, 0, "Card")
        Dim f As calnevel.MDIParent1 = StartMainForm()
        f.ViewAndManageMyStatementsToolStripMenuItem.PerformClick()
        Dim s1 As calnevel.statements1 = Child(Of calnevel.statements1)(f)
        s1.ComboBox1.SelectedItem = "Bank"
        Harness.Same(2, s1.DataGridView1.Rows.Count, "the account's transactions")
        ' The row is found by payee rather than by position, so the grid's sort order does not
        ' matter.
        Dim row As Integer = s1.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(x) x.Cells("payee").Value.ToString() = "Rent").Index
        ' Column1 is the grid's delete column; the click removes the row from both the grid and
        ' tr1.
        Harness.ClickCell(s1.DataGridView1, s1.Column1.Index, row)
        Harness.Same(1, s1.DataGridView1.Rows.Count, "row gone from the grid")
        Harness.Same("Books,Gas", String.Join(",", Rows("select payee from tr1 order by payee").Rows.Cast(Of DataRow)().Select(Function(x) x(0).ToString())), "only that row deleted")
        ' Deleting a statement row leaves the account's stored balance as it was.
        Harness.Same(500, CDbl(Rows("select balance from tbalances1 where name1='Bank'").Rows(0)(0)), "balance untouched")
    End Sub

    Public Sub TestEssentialsRulesAddedAppliedAndViewed()
        AddTr1("Rent", #1/5/2024#, 900, 0, "Bank")
        AddTr1("Cinema", #1/6/2024#, 20, 0, "Bank")
        Dim f As calnevel.MDIParent1 = StartMainForm()
        f.AddRulesToolStripMenuItem.PerformClick()
        Dim e1 As calnevel.essentialsadd1 = Child(Of calnevel.essentialsadd1)(f)
        ' Both payees start without an essentials mapping, so both appear as tree nodes.
        Harness.Same(2, e1.TreeView1.Nodes.Count, "unmapped payees")
        e1.TreeView1.Nodes.Cast(Of TreeNode)().First(Function(x) x.Text = "Cinema").Checked = True
        e1.ComboBox1.SelectedItem = "Non Essential"
        ' Applying the choice writes Non Essential into essentials1 of Cinema's tr1 rows and drops
        ' Cinema from the tree, leaving only Rent.
        e1.Button1.PerformClick()
        Harness.Same("Non Essential", Rows("select essentials1 from tr1 where payee='Cinema'").Rows(0)(0), "rule applied to tr1")
        Harness.Same(1, e1.TreeView1.Nodes.Count, "mapped payee leaves the list")
        f.ViewRulesToolStripMenuItem.PerformClick()
        Dim v1 As calnevel.ViewEssentialsForm = Child(Of calnevel.ViewEssentialsForm)(f)
        ' The new row is skipped because its cell value is Nothing and ToString would fail on it.
        Harness.Same(1, v1.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(x) Not x.IsNewRow AndAlso x.Cells(0).Value.ToString() = "Cinema").Count(), "View Rules lists it")
    End Sub
End Class
