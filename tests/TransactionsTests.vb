''' <summary>
''' Accounts, transactions, categories, category rules, tax, essentials and Reset Categories, then the rule and balance code these rest on.
''' </summary>
Public Class TransactionsTests
    ''' <summary>The rows of a query, each as its columns' texts joined by "|", in query order.</summary>
    Private Shared Function Rows(ByVal sql As String) As String
        Dim all As New List(Of String)
        Using c1 As New SqlCeConnection(calnevel.My.MySettings.Default.Test11ConnectionString)
            c1.Open()
            ' Each value is turned into text with ToString; a NULL (DBNull) becomes an empty
            ' string. That is why a blank category shows as nothing after "|".
            Dim r1 As SqlCeDataReader = New SqlCeCommand(sql, c1).ExecuteReader()
            While r1.Read()
                Dim cols As New List(Of String)
                For i As Integer = 0 To r1.FieldCount - 1
                    cols.Add(r1.GetValue(i).ToString())
                Next
                all.Add(String.Join("|", cols))
            End While
            r1.Close()
        End Using
        ' Rows are joined with ";", so a query with no rows gives "" and count(*) gives "0".
        Return String.Join(";", all)
    End Function

    Private Shared Sub AddTr(ByVal payee As String, ByVal account As String, ByVal day As Date, ByVal amount As Double, ByVal credit As Double)
        ' The category is stored as an empty string, not NULL. The rule tests below tell blank
        ' categories apart by this value.
        Harness.Exec("insert into tr1 (payee,accounts1,date,amount,credit1,category,fitid) values(@p0,@p1,@p2,@p3,@p4,'',@p5)", payee, account, day, amount, credit, Guid.NewGuid().ToString())
    End Sub

    Public Sub TestTransactionAddedInGridIsSavedRecategorisedAndDeleted()
        Harness.Exec("insert into tbalances1 (name1,balance) values('Checking',0)")
        Harness.Exec("insert into category1 (category) values('Grocery'),('Misc')")
        Harness.MainWindow().AddTransactionsToolStripMenuItem.PerformClick()
        Dim f As calnevel.transall1 = calnevel.My.MyProject.Forms.transall1
        ' Button2 adds an empty transaction row, which becomes Rows(0) of the bound table.
        f.Button2.PerformClick()
        Dim row As DataRow = f.DataSet1.tr1.Rows(0)
        row("payee") = "Safeway" : row("date") = #3/1/2014# : row("amount") = 12
        f.Button1.PerformClick()
        f.DataSet1.tr1.Rows(0)("amount") = 13
        ' Saving twice must update the same row, not insert a second one. The account is never
        ' set, and it comes out as the only account that exists.
        f.Button1.PerformClick()
        Harness.Same("Safeway|Checking|13", Rows("select payee,accounts1,amount from tr1"), "saved, then edited")
        Harness.Same("0", Rows("select count(*) from tr1 where date1 is null"), "date1 set, which Save Profile reads")
        f.Close()
        ' The rule is added after the form closes. Reopening through Edit must show the category
        ' the rule gives.
        Harness.Exec("insert into rules1 (payee,category) values('Safeway','Grocery')")
        Harness.MainWindow().EditTransactionsToolStripMenuItem.PerformClick()
        f = calnevel.My.MyProject.Forms.transall1
        Harness.Same("Grocery", f.DataGridView1.Rows(0).Cells(3).Value, "category by rule")
        ' Column 12 deletes the clicked transaction from the database.
        Harness.ClickCell(f.DataGridView1, 12, 0)
        Harness.Same("", Rows("select id from tr1"), "deleted")
    End Sub

    Public Sub TestAttachmentAndCategoryDialogsAnswerTransall1()
        Harness.Exec("insert into tbalances1 (name1,balance) values('Checking',0),('Savings',0)")
        Harness.Exec("insert into category1 (category) values('Grocery'),('Misc')")
        AddTr("Safeway", "Checking", #3/1/2014#, 12, 0)
        Dim f As calnevel.transall1 = calnevel.My.MyProject.Forms.transall1
        f.Show()
        ' View (Yes) of a missing attachment is refused.
        Harness.Answers.Enqueue(DialogResult.Yes)
        f.DataGridView1.Rows(0).Cells(5).Value = "/nonexistent/scan.png"
        Harness.ClickCell(f.DataGridView1, 5, 0, True)
        Harness.Check(Harness.Messages.Any(Function(m) m.StartsWith("Attachment Link Options")), "attachment dialog")
        Harness.Check(Harness.Messages.Any(Function(m) m.Contains("Invalid file")), "view refused")
        ' Attach (No) into the cell that the double-click leaves in edit mode: shown and saved.
        Dim scan As String = IO.Path.Combine(Harness.DataDir, "stocks", "prices.csv")
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows(0).Cells(5)
        f.DataGridView1.BeginEdit(True)
        Harness.Answers.Enqueue(DialogResult.No)
        ' No chooses to attach, and Harness.Typed supplies the path the user would enter.
        Harness.Typed.Enqueue(scan)
        Harness.ClickCell(f.DataGridView1, 5, 0, True)
        f.Button1.PerformClick()
        Harness.Same(scan, Rows("select links from tr1"), "attachment saved")
        ' The chooser passes its choice back through My.Settings.
        Dim ac1 As New calnevel.addcategory1
        ac1.payee1 = "Safeway" : ac1.category1 = "Misc" : ac1.accounts1 = "Checking"
        ac1.Show()
        Harness.Same("Misc", ac1.ComboBox1.SelectedItem, "current category")
        ac1.ComboBox1.SelectedItem = "Grocery" : ac1.ComboBox2.SelectedItem = "Savings"
        ac1.Button1.PerformClick()
        ' The chooser's selections are read back from My.Settings, which is where the form passes
        ' them.
        Harness.Same("Grocery", calnevel.My.MySettings.Default.category1, "category chosen")
        Harness.Same("Savings", calnevel.My.MySettings.Default.account1, "account chosen")
        ' With id set only the account is chosen, starting from that transaction's account.
        ac1 = New calnevel.addcategory1
        ac1.payee1 = "Safeway" : ac1.id = CInt(Rows("select id from tr1"))
        ac1.Show()
        ' The account is already the transaction's own account right after Show, even though the
        ' previous choice was Savings.
        Harness.Same("Checking", calnevel.My.MySettings.Default.account1, "account kept until chosen")
        ac1.ComboBox2.SelectedItem = "Savings"
        ' In this mode Button2, not Button1, confirms the account.
        ac1.Button2.PerformClick()
        Harness.Same("Savings", calnevel.My.MySettings.Default.account1, "account changed")
    End Sub

    Public Sub TestDeleteAfterUpdateTakesTheRowClicked()
        Harness.Exec("insert into tbalances1 (name1,balance) values('Checking',0)")
        For Each p As String In {"A", "B", "C"}
            AddTr(p, "Checking", #3/1/2014#, 1, 0)
        Next
        Harness.MainWindow().EditTransactionsToolStripMenuItem.PerformClick()
        Dim f As calnevel.transall1 = calnevel.My.MyProject.Forms.transall1
        f.DataSet1.tr1.Rows(0)("amount") = 2
        f.DataSet1.tr1.Rows(1)("amount") = 3
        ' Saving edits can reorder the rows shown, so the row to delete is located by its
        ' displayed payee below, not by index.
        f.Button1.PerformClick()
        Dim c As Integer = -1
        For Each r As DataGridViewRow In f.DataGridView1.Rows
            If CStr(r.Cells(1).FormattedValue) = "C" Then c = r.Index
        Next
        Harness.ClickCell(f.DataGridView1, 12, c)
        Harness.Same("A;B", Rows("select payee from tr1 order by payee"), "the row shown as C deleted")
    End Sub

    Public Sub TestAccountAddedAndBalanceRecomputedOnView()
        Dim m As calnevel.MDIParent1 = Harness.MainWindow()
        m.AddAccountsToolStripMenuItem.PerformClick()
        Dim f As calnevel.accounts1 = calnevel.My.MyProject.Forms.accounts1
        f.Button2.PerformClick()
        f.Button1.PerformClick()
        ' A saved row without a name is not stored, so the count stays 0.
        Harness.Same("0", Rows("select count(*) from tbalances1"), "no account without a name")
        Dim row As DataRow = f.DataSet1.tbalances11.Rows(0)
        row("name1") = "Checking" : row("balance") = 100 : row("date1") = #1/1/2014#
        f.Button1.PerformClick()
        AddTr("Salary", "Checking", #2/1/2014#, 0, 50)
        AddTr("Safeway", "Checking", #2/2/2014#, 20, 0)
        m.ViewOrEditAccountsToolStripMenuItem.PerformClick()
        f = calnevel.My.MyProject.Forms.accounts1
        ' The stored balance is 100; a later credit of 50 and a later expense of 20 give 130.
        Harness.Same("130", f.DataGridView1.Rows(0).Cells(3).Value, "recomputed balance shown")
    End Sub

    Public Sub TestUpdateacctsCountsOnlyLaterTransactionsOfEachAccountOnce()
        ' A and B are dated an earlier day; C is dated today.
        Harness.Exec("insert into tbalances1 (name1,balance,date1) values('A',100,'2014-01-01'),('B',100,'2014-01-01'),('C',100,current_date)")
        AddTr("Tea", "C", Now.Date, 3, 0)
        AddTr("Old", "A", #1/1/2014#, 5, 0)
        AddTr("Salary", "A", #2/1/2014#, 0, 50)
        AddTr("Safeway", "A", #2/2/2014#, 20, 0)
        ' A credit with no expense amount, as entered in the grid.
        Harness.Exec("insert into tr1 (payee,accounts1,date,credit1,fitid) values('Salary','B','2014-02-01',30,'B1')")
        Dim cb1 As New calcallbal1
        cb1.updateaccts()
        ' A ignores the transaction on its own balance date: 100 + 50 - 20 = 130. B counts its
        ' credit despite the NULL amount: 100 + 30 = 130. C keeps 100 because today's spending is
        ' not counted yet.
        Harness.Same("130|130|100", Rows("select balance from tbalances1 order by name1").Replace(";", "|"), "stored plus later credits minus later spending")
        Harness.Same(Now.Date.AddDays(-1), CDate(Rows("select date1 from tbalances1 where name1='A'")), "balance dated yesterday")
        AddTr("Cafe", "A", Now.Date, 10, 0)
        cb1.updateaccts()
        ' A's balance date has moved on, so the earlier credits are not added again and today's 10
        ' is still excluded.
        Harness.Same("130|130|100", Rows("select balance from tbalances1 order by name1").Replace(";", "|"), "not counted twice, today not yet")
        ' A day later, for the program: every date one day back.
        Harness.Exec("update tr1 set date=date-interval '1 day'")
        Harness.Exec("update tbalances1 set date1=date1-interval '1 day'")
        cb1.updateaccts()
        ' A's 10 is now dated yesterday, after A's shifted balance date: 130 - 10 = 120. C's 3 is
        ' now on the same day as its balance date, so it is not counted.
        Harness.Same("120|130|100", Rows("select balance from tbalances1 order by name1").Replace(";", "|"), "yesterday's transaction counted, a balance dated that day kept")
    End Sub

    Public Sub TestCategoryAddedAndDeleted()
        Harness.MainWindow().CategoriesAndBudgetToolStripMenuItem.PerformClick()
        Dim f As calnevel.categoryall1 = calnevel.My.MyProject.Forms.categoryall1
        ' Pumping lets the form finish loading its bound table before row 0 is edited.
        Harness.Pump(50)
        f.DataSet1.category1.Rows(0)("category") = "Travel"
        f.DataSet1.category1.Rows(0)("budget") = 200
        f.Button1.PerformClick()
        Harness.Same("Travel|200", Rows("select category,budget from category1"), "saved")
        ' Column 2 deletes the clicked category from the database.
        Harness.ClickCell(f.DataGridView1, 2, 0)
        Harness.Same("", Rows("select category from category1"), "deleted")
    End Sub

    Public Sub TestCategoryRulesListedDeletedAndAssigned()
        Harness.Exec("insert into category1 (category) values('Grocery'),('Gas')")
        AddTr("Safeway", "A", #3/1/2014#, 10, 0)
        AddTr("Shell", "A", #3/2/2014#, 30, 0)
        Harness.Exec("insert into rules1 (payee,category) values('Shell','Gas'),('Safeway','Gas')")
        Harness.MainWindow().ViewCategoryRulesToolStripMenuItem.PerformClick()
        Dim f As calnevel.rules1 = calnevel.My.MyProject.Forms.rules1
        Harness.Same(2, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(x) Not x.IsNewRow), "rules listed")
        ' Deleting grid row 1 leaves the first inserted rule, so row 1 is the second rule in the
        ' grid's order.
        Harness.ClickCell(f.DataGridView1, 4, 1)
        Harness.Same("Shell|Gas", Rows("select payee,category from rules1"), "rule deleted")
        ' The link is enabled before its handler is raised through reflection, because a disabled
        ' link is not meant to be followed.
        f.LinkLabel1.Links(0).Enabled = True
        GetType(LinkLabel).GetMethod("OnLinkClicked", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(f.LinkLabel1, New Object() {New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0))})
        Dim r As calnevel.rulesall1 = calnevel.My.MyProject.Forms.rulesall1
        ' Only the vendor whose rule was deleted lacks a rule, so it is the single node.
        Harness.Same(1, r.TreeView1.Nodes.Count, "only the vendor without a rule")
        Harness.Same("Safeway", r.TreeView1.Nodes(0).Text, "vendor")
        r.Button2.PerformClick()
        r.ComboBox1.SelectedItem = "Grocery"
        r.Button1.PerformClick()
        ' The new rule categorises the first payee, and the existing rule applies to the other.
        Harness.Same("Safeway|Grocery;Shell|Gas", Rows("select payee,category from tr1 order by payee"), "re-categorised")
        Harness.Same(0, r.TreeView1.Nodes.Count, "vendor now has a rule")
    End Sub

    Public Sub TestSpendingCategoryRulesUploadedFromCsv()
        Harness.Exec("insert into tbalances1 (name1,balance) values('Checking',0)")
        AddTr("Safeway", "Checking", #3/1/2014#, 10, 0)
        AddTr("Shell", "Checking", #3/2/2014#, 30, 0)
        Harness.MainWindow().SpendingCategoryRulesToolStripMenuItem.PerformClick()
        Dim f As calnevel.upload1 = calnevel.My.MyProject.Forms.upload1
        Harness.Same("Select and Upload Rules", f.Text, "rules mode")
        f.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "transactions", "rules.csv")
        f.RadioButton1.Checked = True
        f.Button2.PerformClick()
        ' The file's rules are stored and also applied to the existing transactions on the next
        ' line.
        Harness.Same("Safeway|Grocery;Shell|Gas", Rows("select payee,category from rules1 order by payee"), "rules")
        Harness.Same("Safeway|Grocery;Shell|Gas", Rows("select payee,category from tr1 order by payee"), "re-categorised")
    End Sub

    Public Sub TestTaxProvisionMappedToVendorListedAndDeleted()
        AddTr("LIC", "A", #3/1/2014#, 10, 0)
        Harness.Exec("insert into tax (taxp1) values('80C')")
        Dim m As calnevel.MDIParent1 = Harness.MainWindow()
        m.TaxProvisionsToolStripMenuItem.PerformClick()
        Dim t As calnevel.tax1 = calnevel.My.MyProject.Forms.tax1
        t.DataSet1.tax.Rows(0)("short1") = "Life insurance"
        t.Button1.PerformClick()
        Harness.Same("80C|Life insurance", Rows("select taxp1,short1 from tax"), "provision edited")
        m.TaxRulesToolStripMenuItem.PerformClick()
        Dim tr As calnevel.taxr1 = calnevel.My.MyProject.Forms.taxr1
        tr.Button2.PerformClick()
        ' Button2 then Button3 leaves the vendor unchecked; Button2 is clicked again so that
        ' Button1 maps it.
        tr.Button3.PerformClick()
        Harness.Check(Not tr.TreeView1.Nodes(0).Checked, "unselected")
        tr.Button2.PerformClick()
        tr.Button1.PerformClick()
        Harness.Same("LIC|80C", Rows("select payee,tax from tax1"), "mapped")
        ' The provision is written into the transactions' description column, where the tax report
        ' reads it.
        Harness.Same("80C", Rows("select description from tr1"), "applied")
        m.ViewTaxRulesToolStripMenuItem.PerformClick()
        Dim tv As calnevel.taxr11 = calnevel.My.MyProject.Forms.taxr11
        Harness.ClickCell(tv.DataGridView1, 2, 0)
        Harness.Same("", Rows("select payee from tax1"), "mapping deleted")
        ' The provision form opened earlier is still in use, so its grid's column 2 deletes the
        ' provision.
        Harness.ClickCell(t.DataGridView1, 2, 0)
        Harness.Same("", Rows("select taxp1 from tax"), "provision deleted")
    End Sub

    Public Sub TestEssentialsRuleListedAndDeleted()
        Harness.Exec("insert into essentials1 (payee,category) values('Safeway','Essential'),('Macy','Non Essential')")
        Harness.MainWindow().ViewRulesToolStripMenuItem.PerformClick()
        Dim f As calnevel.ViewEssentialsForm = calnevel.My.MyProject.Forms.ViewEssentialsForm
        ' Column 2 deletes the first essentials rule, leaving the other.
        Harness.ClickCell(f.DataGridView1, 2, 0)
        Harness.Same("Macy|Non Essential", Rows("select payee,category from essentials1"), "deleted")
    End Sub

    Public Sub TestResetCategoriesTwiceLeavesOneSetOfDefaults()
        Harness.Exec("insert into category1 (category) values('Mine')")
        Dim m As calnevel.MDIParent1 = Harness.MainWindow()
        m.ResetCategoriesToolStripMenuItem.PerformClick()
        m.ResetCategoriesToolStripMenuItem.PerformClick()
        Dim categories As String = Rows("select category from category1 order by category")
        ' The user's own category is gone, and each of the six defaults appears once after two
        ' resets.
        Harness.Same("Dining Out;Gas;Grocery;Healthcare;Misc;Shopping", categories, "categories")
        ' The except query returns nothing only when every category used by a default rule is
        ' itself a category.
        Harness.Same("", Rows("select distinct category from trules1 except select category from category1"), "every default rule's category exists")
        ' Eleven rows with eleven distinct codes means the second reset added no duplicates.
        Harness.Same("11|11", Rows("select count(*), count(distinct taxp1) from tax"), "tax codes")
    End Sub

    Public Sub TestUpdateallAppliesRulesByExactPayeeLaterRuleWinning()
        AddTr("Safeway", "A", #3/1/2014#, 10, 0)
        AddTr("Safeway Inc", "A", #3/1/2014#, 10, 0)
        Harness.Exec("insert into rules1 (payee,category) values('Safeway','Grocery'),('Safeway','Shopping')")
        Dim c1 As New TransactionManager
        c1.updateall()
        ' Matching is on the whole payee, so the longer payee stays blank. Of the two rules for
        ' the same payee, the later one sets the category.
        Harness.Same("Safeway|Shopping;Safeway Inc|", Rows("select payee,category from tr1 order by payee"), "categories")
    End Sub

    Public Sub TestUploadRulesMatchPayeeSubstringLaterRuleWinning()
        AddTr("Safeway 123", "A", #3/1/2014#, 10, 0)
        AddTr("Shell", "A", #3/1/2014#, 10, 0)
        Harness.Exec("insert into rules1 (payee,category) values('Safe','Grocery'),('way','Gas')")
        Dim f As New calnevel.upload1
        f.updateall()
        ' Here a rule matches when its payee is contained in the transaction's payee. Both rules
        ' match, and the later one wins; the unmatched payee keeps its blank category.
        Harness.Same("Safeway 123|Gas;Shell|", Rows("select payee,category from tr1 order by payee"), "categories")
    End Sub

    Public Sub TestRulesRebuiltFromTransactions()
        AddTr("Safeway", "A", #3/1/2014#, 10, 0)
        AddTr("Shell", "A", #3/1/2014#, 10, 0)
        Harness.Exec("update tr1 set category='Grocery', description='80C' where payee='Safeway'")
        Harness.Exec("insert into rules1 (payee,category) values('Old','Misc')")
        Harness.Exec("insert into tax1 (payee,tax) values('Old','80D')")
        Dim c1 As New calnevel.changetax1
        c1.loadtrrules1()
        c1.loadtrtax1()
        ' The existing rule is dropped and rules are rebuilt from transactions. The transaction
        ' with a blank category is skipped.
        Harness.Same("Safeway|Grocery", Rows("select payee,category from rules1"), "loadtrrules1 skips blank categories")
        ' The tax mappings are rebuilt in the same way from each transaction's description.
        Harness.Same("Safeway|80C", Rows("select payee,tax from tax1"), "loadtrtax1")
        Dim t1 As New TransactionManager
        t1.updaterulesall1()
        ' updaterulesall1 keeps blank categories as well, so the second payee gets a rule with an
        ' empty category.
        Harness.Same("Safeway|Grocery;Shell|", Rows("select payee,category from rules1 order by payee"), "updaterulesall1 takes every pair")
    End Sub
End Class
