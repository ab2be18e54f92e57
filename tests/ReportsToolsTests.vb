''' <summary>
''' The report and tool screens.
''' </summary>
Public Class ReportsToolsTests
    ''' <summary>
    ''' The tax provision goes into the description column and the essentials label into
    ''' essentials1. Each row gets a fresh GUID as fitid, so rows that repeat a payee, date and
    ''' amount still carry distinct fitids.
    ''' </summary>
    Private Shared Sub AddTr(ByVal payee As String, ByVal category As String, ByVal d As Date, ByVal amount As Double, ByVal credit As Double, Optional ByVal tax As String = "", Optional ByVal essentials As String = "")
        Harness.Exec("Insert into tr1(payee,category,description,date,amount,credit1,essentials1,fitid) values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7)", payee, category, tax, d, amount, credit, essentials, Guid.NewGuid().ToString())
    End Sub

    Private Shared Function Cells(ByVal g As DataGridView) As String
        ' Each row's cell values go through Convert.ToString, which turns Nothing into an empty
        ' string. Cells in a row are joined by "," and rows by ";", in display order, so the
        ' expected strings below also fix the grid's row and column order.
        Return String.Join(";", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) Convert.ToString(c.Value)))))
    End Function

    ''' <summary>Runs the report form in the mode its menu item sets, for March 2024.</summary>
    Private Shared Function RunReport(ByVal item As ToolStripMenuItem) As calnevel.reportsall1
        item.PerformClick()
        Dim r As calnevel.reportsall1 = calnevel.My.MyProject.Forms.reportsall1
        r.DateTimePicker1.Value = #3/1/2024#
        r.DateTimePicker2.Value = #3/31/2024#
        ' The old report is deleted before Button1 runs. The File.ReadAllText calls in the tests
        ' can then only see the file this click writes, not one left by an earlier report.
        IO.File.Delete(Application.StartupPath & "\report1.html")
        r.Button1.PerformClick()
        Return r
    End Function

    Public Sub TestCalendarShowsTotalsThenTransactionsOfTheChosenDay()
        AddTr("Grocer", "Food", #3/10/2024#, 30, 0)
        AddTr("Employer", "Salary", #3/10/2024#, 0, 1000)
        AddTr("Cafe", "Food", #3/11/2024#, 5, 0)
        Harness.MainWindow().TransactionCalendarByMonthToolStripMenuItem.PerformClick()
        Dim c As calnevel.calendarall1 = calnevel.My.MyProject.Forms.calendarall1
        c.MonthCalendar1.SetDate(#3/10/2024#)
        Dim nl As String = Environment.NewLine
        ' On the chosen day the only expense is 30 and the only credit is 1000, so the totals are
        ' exactly those two numbers.
        Harness.Check(c.TextBox1.Text.StartsWith("Total Expense 30" & nl & "Total Credit 1000" & nl), "totals first: " & c.TextBox1.Text)
        ' Each transaction is written as payee, the expense in parentheses with a minus sign, then
        ' the credit. The expense-only line is followed by a separator line.
        Harness.Check(c.TextBox1.Text.Contains("Grocer,(-30),0" & nl & "_____") AndAlso c.TextBox1.Text.Contains("Employer,(-0),1000"), "each transaction")
        ' The third transaction is one day later, so choosing a date must filter to that single
        ' day.
        Harness.Check(Not c.TextBox1.Text.Contains("Cafe"), "other day left out")
        ' A day without transactions has no totals.
        c.MonthCalendar1.SetDate(#3/12/2024#)
        ' The comparison is against exactly two line breaks, so it also checks that the earlier
        ' day's text is replaced and not appended to.
        Harness.Same(nl & nl, c.TextBox1.Text, "empty day")
    End Sub

    Public Sub TestExpenseReportShowsOnlyTheChosenReport()
        AddTr("Hotel", "Travel", #3/1/2024#, 300, 0)
        AddTr("Taxi", "Travel", #3/2/2024#, 20, 0)
        AddTr("Stationer", "Office", #3/3/2024#, 12, 0)
        Harness.Exec("Insert into tbletr1(name1) values(@p0)", "Trip")
        Harness.Exec("Insert into tbletr1(name1) values(@p0)", "Office")
        ' The trid1 values 1, 2 and 3 point at the three tr1 rows by id in insert order. This
        ' relies on tr1 ids starting at 1 in each test's fresh data.
        Harness.Exec("Insert into tblexrep1(etr1,trid1) values(@p0,@p1)", "Trip", 1)
        Harness.Exec("Insert into tblexrep1(etr1,trid1) values(@p0,@p1)", "Trip", 2)
        Harness.Exec("Insert into tblexrep1(etr1,trid1) values(@p0,@p1)", "Office", 3)
        Harness.MainWindow().ViewExpenseReportsToolStripMenuItem.PerformClick()
        Dim e As calnevel.expensereports1 = calnevel.My.MyProject.Forms.expensereports1
        ' The items are sorted before joining, so only the set of report names is checked, not the
        ' combo's own order.
        Harness.Same("Office,Trip", String.Join(",", e.ComboBox1.Items.Cast(Of Object).OrderBy(Function(x) x.ToString())), "report names")
        e.ComboBox1.SelectedItem = "Trip"
        ' The third transaction belongs to the other report, so selecting the first report must
        ' list only its two vendors; the sort again makes the order irrelevant.
        Harness.Same("Hotel,Taxi", String.Join(",", e.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Vendor").Value.ToString()).OrderBy(Function(x) x)), "vendors of Trip")
    End Sub

    Public Sub TestSpendingAnalyzerSharesAndBudgetsForARangeWriteTheirReportAndChart()
        AddTr("Grocer", "Food", #3/5/2024#, 60, 0)
        AddTr("Cafe", "Food", #3/6/2024#, 15, 0)
        AddTr("Cinema", "Fun", #3/7/2024#, 25, 0)
        AddTr("Employer", "Salary", #3/8/2024#, 0, 1000)
        AddTr("Theatre", "Fun", #2/20/2024#, 100, 0)
        Dim f As calnevel.MDIParent1 = Harness.MainWindow()
        ' The chart file is removed first, so the Exists check below proves this run drew it.
        IO.File.Delete(Application.StartupPath & "\g1.gif")
        Dim r As calnevel.reportsall1 = RunReport(f.SpendingAnalyzerToolStripMenuItem)
        ' The fifth transaction falls before the range and the salary has only a credit, so
        ' neither counts. Food is 60 + 15 = 75 over 2 transactions and Fun is 25 over 1. Of the
        ' 100 spent, that gives shares of 75.00 and 25.00.
        Harness.Same("Food,75,2,75.00;Fun,25,1,25.00", Cells(r.DataGridView1), "top spending with shares")
        Harness.Check(IO.File.Exists(Application.StartupPath & "\g1.gif"), "chart saved")
        Dim html As String = IO.File.ReadAllText(Application.StartupPath & "\report1.html")
        Harness.Check(html.Contains("g1.gif") AndAlso html.Contains("<td>Food</td>"), "report written with its chart")
        ' The report is opened as an MDI child of the main window, so it is found among
        ' MdiChildren.
        Harness.Check(f.MdiChildren.Any(Function(x) TypeOf x Is calnevel.ReportViewer), "report viewer opened")
        ' Budgets: expense in the range against each category's budget; categories with neither
        ' are left out.
        Harness.Exec("Insert into category1(category,budget) values(@p0,@p1)", "Food", 100)
        Harness.Exec("Insert into category1(category,budget) values(@p0,@p1)", "Fun", 20)
        Harness.Exec("Insert into category1(category,budget) values(@p0,@p1)", "Rent", 0)
        ' The budget chart file is deleted so that its existence below comes from this run.
        IO.File.Delete(Application.StartupPath & "\g12.gif")
        r = RunReport(f.BudgetVsActualToolStripMenuItem)
        ' Food spent 75 against a budget of 100. Fun spent 25 against 20 and is still listed when
        ' over budget. Rent has a budget of 0 and no spending, so it is dropped.
        Harness.Same("Food,75,100;Fun,25,20", Cells(r.DataGridView1), "expense against budget")
        Harness.Check(IO.File.Exists(Application.StartupPath & "\g12.gif"), "budget chart saved")
        Harness.Check(IO.File.ReadAllText(Application.StartupPath & "\report1.html").Contains("g12.gif"), "budget report with its chart")
    End Sub

    Public Sub TestTaxAnalysisAndPotentialSavingsReportsHaveNoChart()
        AddTr("Insurer", "Insurance", #3/5/2024#, 200, 0, "80C")
        AddTr("Fund", "Investment", #3/6/2024#, 50, 0, "80C")
        AddTr("Bank", "Interest", #3/6/2024#, 0, 40, "80TTA")
        AddTr("Insurer", "Insurance", #4/5/2024#, 999, 0, "80C")
        AddTr("Cafe", "Food", #3/6/2024#, 15, 0, "", "Non Essential")
        AddTr("Cafe", "Food", #3/9/2024#, 5, 0, "", "Non Essential")
        AddTr("Grocer", "Food", #3/7/2024#, 60, 0, "", "Essential")
        Dim f As calnevel.MDIParent1 = Harness.MainWindow()
        Dim r As calnevel.reportsall1 = RunReport(f.TaxAnalysisToolStripMenuItem)
        ' 80C adds 200 + 50 = 250 of expense. The 999 falls outside the range and is excluded.
        ' 80TTA has only the credit of 40, and the Food rows with a blank provision form no row.
        Harness.Same("80C,250,0;80TTA,0,40", Cells(r.DataGridView1), "totals per tax provision")
        Harness.Check(Not IO.File.ReadAllText(Application.StartupPath & "\report1.html").Contains("<img"), "tax report without chart")
        r = RunReport(f.MyPotentialSavingsToolStripMenuItem)
        ' Only "Non Essential" rows count, grouped by payee and category: 15 + 5 = 20. The 60
        ' marked "Essential" is left out.
        Harness.Same("Cafe,Food,20", Cells(r.DataGridView1), "non-essential spending")
        Harness.Check(IO.File.ReadAllText(Application.StartupPath & "\report1.html").Contains("<td>Cafe</td>"), "savings report written")
    End Sub

    Public Sub TestDashboardSumsPositiveNegativeAndAllBalances()
        Harness.Exec("Insert into tbalances1(name1,balance) values(@p0,@p1)", "Savings", 100.5)
        Harness.Exec("Insert into tbalances1(name1,balance) values(@p0,@p1)", "Cash", 50)
        Harness.Exec("Insert into tbalances1(name1,balance) values(@p0,@p1)", "Card", -30.25)
        Harness.Exec("Insert into tbalances1(name1,balance) values(@p0,@p1)", "Empty", 0)
        Harness.MainWindow().MyDashboardToolStripMenuItem.PerformClick()
        Dim d As calnevel.dashboardall1 = calnevel.My.MyProject.Forms.dashboardall1
        ' Positive balances add up to 100.5 + 50 = 150.5. The zero balance changes none of the
        ' three labels.
        Harness.Same("150.5", d.Label5.Text, "positive")
        Harness.Same("-30.25", d.Label7.Text, "negative")
        ' The total is 150.5 - 30.25 = 120.25. The exact text comparison also means no trailing
        ' zeros or currency formatting is expected.
        Harness.Same("120.25", d.Label9.Text, "total")
    End Sub

    Public Sub TestHistoricalChartEndsWithThisMonthsTotals()
        ' Both transactions are dated today, so they fall in the chart's last month row.
        AddTr("Grocer", "Food", Date.Today, 40, 0)
        AddTr("Employer", "Salary", Date.Today, 0, 100)
        Harness.MainWindow().HistoricalExpenseAndCreditToolStripMenuItem.PerformClick()
        ' The splash, in front of the main window for its first five seconds, would hide the chart.
        calnevel.My.MyProject.Forms.splash1.Close()
        ' Pumping messages lets the chart form paint before its pixels are read from the screen.
        Harness.Pump(500)
        ' The chart is drawn on the screen: the last row is this month, its credit bar 600 pixels
        ' long and its expense bar 40/100 of that.
        Dim p As PictureBox = calnevel.My.MyProject.Forms.histrical1.PictureBox1
        Dim b As New Drawing.Bitmap(p.Width, p.Height)
        ' CopyFromScreen reads what is actually displayed inside PictureBox1's area, so the form
        ' must be shown and not covered by another window.
        Drawing.Graphics.FromImage(b).CopyFromScreen(p.PointToScreen(Drawing.Point.Empty), Drawing.Point.Empty, p.Size)
        ' The lambda counts pixels on row y, x from 0 to 699, whose ARGB exactly matches c.
        ' Blended edge pixels do not count, and the picture box must be at least 700 pixels wide
        ' or GetPixel throws.
        Dim bar As Func(Of Integer, Drawing.Color, Integer) = Function(y, c) Enumerable.Range(0, 700).Count(Function(x) b.GetPixel(x, y).ToArgb() = c.ToArgb())
        ' The expense bar is 40/100 of the 600-pixel credit bar, that is 240.
        Harness.Same(240, bar(267, Drawing.Color.YellowGreen), "this month's expense")
        Harness.Same(600, bar(282, Drawing.Color.Blue), "this month's credit")
    End Sub

    Public Sub TestAffordabilityAnswersAffordableAndUnaffordablePurchases()
        Harness.Exec("Insert into tbalances1(name1,balance) values(@p0,@p1)", "Savings", 1000)
        Harness.MainWindow().OptionsToolStripMenuItem.PerformClick()
        Dim a As calnevel.affordall1 = calnevel.My.MyProject.Forms.affordall1
        Harness.Same("1000", a.TextBox1.Text, "current balance")
        a.TextBox2.Text = "50"
        a.TextBox3.Text = "400"
        a.Button1.PerformClick()
        Dim t As Date = Date.Today
        ' 400 is within half of the 1000 balance, so the answer is today. The expected text builds
        ' month/day/year from integers, so there are no leading zeros.
        Harness.Same("You can afford it around " & t.Month & "/" & t.Day & "/" & t.Year, a.Label7.Text, "within half the balance")
        a.TextBox3.Text = "600"
        a.Button1.PerformClick()
        ' 600 is more than half of 1000, so the purchase is refused.
        Harness.Same("Your purchase is not recommended", a.Label7.Text, "beyond half the balance")
        ' From a past period: 600 saved over 60 days is 300 a month, half of it kept back, so
        ' 1300 is passed in the third month and the answer is that month.
        AddTr("Employer", "Salary", #1/1/2024#, 0, 3000)
        AddTr("Landlord", "Rent", #2/1/2024#, 2400, 0)
        a.RadioButton4.Checked = True
        a.DateTimePicker1.Value = #1/1/2024#
        a.DateTimePicker2.Value = #3/1/2024#
        a.TextBox3.Text = "1300"
        a.Button1.PerformClick()
        ' The expected answer is today plus three months, matching the third month in the comment
        ' above.
        t = Date.Today.AddMonths(3)
        Harness.Same("You can afford it around " & t.Month & "/" & t.Day & "/" & t.Year, a.Label7.Text, "from past savings")
    End Sub

    Public Sub TestUnzipExtractsTheChosenZipIntoTheChosenFolder()
        Dim dir1 As String = IO.Path.Combine(IO.Path.GetTempPath(), "zip1test")
        ' Deleting and recreating the folder stops files from an earlier run from satisfying the
        ' extraction check.
        If IO.Directory.Exists(dir1) Then IO.Directory.Delete(dir1, True)
        IO.Directory.CreateDirectory(dir1)
        Using z As New Ionic.Zip.ZipFile
            ' The single entry sits in a subfolder, so extraction must also create nested
            ' directories under the output folder.
            z.AddEntry("notes/a.txt", "hello")
            z.Save(IO.Path.Combine(dir1, "a.zip"))
        End Using
        Dim f As calnevel.MDIParent1 = Harness.MainWindow()
        f.UnzipToolStripMenuItem.PerformClick()
        Dim u As calnevel.zip1 = calnevel.My.MyProject.Forms.zip1
        u.TextBox1.Text = IO.Path.Combine(dir1, "a.zip")
        u.TextBox2.Text = IO.Path.Combine(dir1, "out")
        u.Button3.PerformClick()
        Harness.Same("hello", IO.File.ReadAllText(IO.Path.Combine(dir1, "out/notes/a.txt")), "extracted")
        ' Harness.Messages records the message boxes shown, so the completion notice can be
        ' checked without a dialog blocking the test.
        Harness.Check(Harness.Messages.Any(Function(m) m.Contains("Files extracted")), "told")
    End Sub

    Public Sub TestSampleScreensShowTheirImages()
        Dim f As calnevel.MDIParent1 = Harness.MainWindow()
        f.ToolStripMenuItem11.PerformClick()
        ' Only the presence of an image is checked, not its content.
        Harness.Check(calnevel.My.MyProject.Forms.sample1.PictureBox1.Image IsNot Nothing, "sample CSV image")
        f.ToolStripMenuItem12.PerformClick()
        Harness.Check(calnevel.My.MyProject.Forms.sample2.PictureBox1.Image IsNot Nothing, "sample Excel image")
    End Sub
End Class
