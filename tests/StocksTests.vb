''' <summary>
''' Stocks held, capital gain, present values, gain or loss, stock data import and search.
''' </summary>
Public Class StocksTests
    Private Shared Function Sql(ByVal text As String) As DataTable
        Dim t As New DataTable
        ' The adapter opens and closes the connection itself during Fill. Each call therefore
        ' reads what is stored in the database, independent of any form's DataSet.
        Using a As New SqlCeDataAdapter(text, calnevel.My.MySettings.Default.Test11ConnectionString)
            a.Fill(t)
        End Using
        Return t
    End Function

    ' A lot as the user types it into the shares1 grid (bound to its DataSet1.securities1).
    Private Shared Sub AddLot(ByVal f As calnevel.shares1, ByVal sec As String, ByVal buy As Single, ByVal bcom As Single, ByVal qty As Integer, ByVal buydate As Object, ByVal sale As Object, ByVal scom As Object, ByVal saledate As Object)
        ' Rows go into the form's bound table only; nothing reaches the database until Button1
        ' saves. Unsold lots pass DBNull for the sale price, sale commission and sale date.
        Dim r As DataRow = f.DataSet1.securities1.NewRow()
        r("sec1") = sec : r("buy1") = buy : r("bcom1") = bcom : r("qty") = qty : r("buydate1") = buydate
        r("sale1") = sale : r("scom1") = scom : r("saledate1") = saledate
        f.DataSet1.securities1.Rows.Add(r)
    End Sub

    Private Shared Sub Click(ByVal c As Control, ByVal method As String, ByVal args As EventArgs)
        ' The named non-public instance method is invoked by reflection with the single EventArgs
        ' argument. This raises protected handlers such as OnLinkClicked, which have no public
        ' trigger.
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {args})
    End Sub

    Public Sub TestAddTwoLotsSellOneSeeCapitalGainAndDelete()
        Dim m As calnevel.MDIParent1 = Harness.MainWindow()
        m.AddStocksToolStripMenuItem.PerformClick()
        Dim f As calnevel.shares1 = calnevel.My.MyProject.Forms.shares1
        AddLot(f, "INFY", 100, 1, 10, #1/2/2014#, DBNull.Value, DBNull.Value, DBNull.Value)
        AddLot(f, "INFY", 100, 1, 5, #1/2/2014#, 120.0F, 2.0F, #3/1/2014#)
        f.Button1.PerformClick()
        ' The count is read through a fresh query, so it proves both lots were written by the
        ' save.
        Harness.Same(2, Sql("select * from securities1").Rows.Count, "lots saved")
        Harness.Pump(50)
        ' RowCount includes the grid's empty new row, hence 3 for two lots.
        Harness.Same(3, f.DataGridView1.RowCount, "the two lots and the new row shown")
        m.ViewStocksToolStripMenuItem.PerformClick()
        Dim g As DataGridView = calnevel.My.MyProject.Forms.sharesall1.DataGridView1
        ' The sold lot is picked out as the only row whose ninth cell holds 5.
        Dim sold As DataGridViewRow = g.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(8).Value = 5)
        ' The gain is (120 - 100) * 5 = 100. The commission on the next line counts both buy and
        ' sale commission per share: (1 + 2) * 5 = 15.
        Harness.Same(100.0F, sold.Cells("CapitalGainDataGridViewTextBoxColumn").Value, "capital gain (120 - 100) * 5")
        Harness.Same(15.0F, sold.Cells("TotalCommissionDataGridViewTextBoxColumn").Value, "commission (1 + 2) * 5")
        ' The Delete column removes the lot from the database.
        Dim row As Integer = f.DataGridView1.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(8).Value = 5).Index
        ' Clicking column 10 of that row deletes it. Only the unsold lot of 10 should remain in
        ' the table.
        Harness.ClickCell(f.DataGridView1, 10, row)
        Harness.Same(10, Sql("select qty from securities1").Rows.Cast(Of DataRow).Single()(0), "sold lot deleted")
        Harness.Pump(50)
        Harness.Same(2, f.DataGridView1.RowCount, "the lot left and the new row shown")
    End Sub

    Public Sub TestSharesRejectsSaleBeforeBuyAndSaleWithoutBuyDate()
        Dim dw As New calnevel.DatabaseWriter
        ' The lot is written straight to the database with the sale one day before the buy, so the
        ' form loads an invalid row it never validated.
        dw.insertdata1("insert into securities1(sec1,buy1,qty,buydate1,sale1,saledate1) values('TCS',2000,1,'2014-03-02',2100,'2014-03-01')")
        Dim f As calnevel.shares1 = calnevel.My.MyProject.Forms.shares1
        f.Show()
        f.Button1.PerformClick()
        Harness.Check(Harness.Messages.Any(Function(x) x.Contains("Sale date must be later than buy date.")), "sale before buy refused")
        ' Closing checks the same and stays open.
        f.Close()
        ' Exactly two refusal messages (save and close) and a still-visible form show that closing
        ' runs the same check and cancels the close.
        Harness.Check(Harness.Messages.Where(Function(x) x.Contains("Sale date must be later than buy date.")).Count() = 2 AndAlso f.Visible, "close refused")
        f.DataSet1.securities1.Rows(0)("buydate1") = DBNull.Value
        f.Button1.PerformClick()
        Harness.Check(Harness.Messages.Any(Function(x) x.Contains("Please enter buy date.")), "missing buy date refused")
        ' The stored buy date is unchanged, so neither refused save wrote anything.
        Harness.Same(#3/2/2014#, Sql("select buydate1 from securities1").Rows(0)(0), "nothing saved")
        ' The same sale and buy date pass, and closing saves.
        f.DataSet1.securities1.Rows(0)("buydate1") = #3/1/2014#
        f.Close()
        Harness.Check(Not f.Visible, "closed")
        ' No Button1 click happens after the correction, so this stored date shows that a
        ' successful close saves by itself.
        Harness.Same(#3/1/2014#, Sql("select buydate1 from securities1").Rows(0)(0), "saved on close")
    End Sub

    Public Sub TestCheckshares1FillsNullsAndLoadsec1RestoresThem()
        Dim dw As New calnevel.DatabaseWriter
        dw.insertdata1("insert into securities1(sec1) values(NULL)")
        Dim sc As New calnevel.sharesclass1
        ' checkshares1 replaces every NULL in the row with a default value; the buy price becomes
        ' 0.
        sc.checkshares1()
        Dim r As DataRow = Sql("select sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,qty,comments from securities1").Rows(0)
        Harness.Check(r.ItemArray.All(Function(v) Not IsDBNull(v)), "no NULL left")
        Harness.Same(0D, r("buy1"), "buy price 0")
        sc.loadsec1()
        r = Sql("select sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,qty,comments from securities1").Rows(0)
        ' Only the first eight selected columns are checked after loadsec1; the comments column is
        ' left out of the check.
        Harness.Check(r.ItemArray.Take(8).All(Function(v) IsDBNull(v)), "NULLs back")
    End Sub

    Public Sub TestPresentValueShowsNetPresentValueOfUnsoldLots()
        Dim dw As New calnevel.DatabaseWriter
        dw.insertdata1("insert into securities1(sec1,buy1,bcom1,qty,buydate1) values('INFY',100,1,10,'2014-01-02')")
        dw.insertdata1("insert into securities1(sec1,buy1,bcom1,qty,buydate1,sale1,saledate1) values('INFY',100,1,5,'2014-01-02',120,'2014-03-01')")
        dw.insertdata1("insert into securities1(sec1,buy1,bcom1,qty,buydate1,sale1,saledate1) values('TCS',2000,0,1,'2014-01-02',2100,'2014-03-01')")
        Dim m As calnevel.MDIParent1 = Harness.MainWindow()
        m.PresentValueToolStripMenuItem.PerformClick()
        Dim f As calnevel.PresentValueForm = calnevel.My.MyProject.Forms.PresentValueForm
        ' Only the first security has a lot without a sale, so it is the only one offered. The
        ' second security's single lot is sold.
        Harness.Same("INFY", String.Join(",", f.ComboBox1.Items.Cast(Of String)), "only stocks held")
        f.TextBox1.Text = "150"
        f.Button1.PerformClick()
        ' Button1 stores the typed price as a secdata1 row dated today.
        Harness.Same(Now.Date, Sql("select date1 from secdata1 where sec1='INFY'").Rows(0)(0), "dated today")
        ' The link has no public click method, so the protected handler is raised through the
        ' reflection helper.
        Click(f.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0)))
        Dim g As DataGridView = calnevel.My.MyProject.Forms.NetPresentValueForm.DataGridView1
        Harness.Same(1, g.Rows.Count, "one holding")
        Harness.Same(10, g.Rows(0).Cells(2).Value, "quantity of the unsold lot")
        Harness.Same(150.0F, g.Rows(0).Cells(3).Value, "present value")
        ' Only the unsold lot of 10 counts: 10 * 150 = 1500. The sold lot of 5 is left out.
        Harness.Same(1500.0F, g.Rows(0).Cells(4).Value, "net present value")
        ' Under de-DE the comma is the decimal separator and dates print day first. "150,5" must
        ' parse as 150.5, and the stored date must still be today.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        f.TextBox1.Text = "150,5"
        f.Button1.PerformClick()
        Dim t As DataTable = Sql("select date1,eod1 from secdata1 where sec1='INFY'")
        Harness.Same(Now.Date, t.Rows(0)(0), "dated today in a day-first culture")
        Harness.Same(150.5D, t.Rows(0)(1), "a comma-decimal value")
    End Sub

    Public Sub TestLoadtbl1TakesLatestValueByNameOrCode()
        Dim dw As New calnevel.DatabaseWriter
        dw.insertdata1("insert into securities1(sec1,qty) values('INFY',10)")
        dw.insertdata1("insert into securities1(sec1,qty) values('INFY',4)")
        dw.insertdata1("insert into secdata1(code1,sec1,eod1,date1) values('INFY','INFY',3310,'2014-04-01')")
        dw.insertdata1("insert into secdata1(code1,sec1,eod1,date1) values('INFY','INFOSYS LTD',3200,'2014-03-01')")
        dw.loadtbl1()
        Dim r As DataRow = Sql("select qty, pv1 from sec1").Rows.Cast(Of DataRow).Single()
        ' The two lots of one security are summed into one row: 10 + 4 = 14.
        Harness.Same(14, r(0), "lots added up")
        ' Two price rows share the code under different names; the later-dated value, 3310, is
        ' used.
        Harness.Same(3310D, r(1), "latest value")
    End Sub

    Public Sub TestNetGainOrLossAgainstCost()
        Dim dw As New calnevel.DatabaseWriter
        dw.insertdata1("insert into securities1(sec1,buy1,bcom1,qty) values('INFY',100,1,10)")
        dw.insertdata1("insert into secdata1(sec1,eod1,date1) values('INFY',150,'2014-04-01')")
        Harness.MainWindow().NetPresentGainOrLossAnalysisToolStripMenuItem.PerformClick()
        Dim r As DataGridViewRow = calnevel.My.MyProject.Forms.sharesnetgla1.DataGridView1.Rows(0)
        Harness.Same("INFY", r.Cells("Security").Value, "stock")
        ' The cost includes the buy commission: (100 + 1) * 10 = 1010. The gain on the next line
        ' is 150 * 10 - 1010 = 490.
        Harness.Same(1010D, r.Cells("Cost").Value, "cost (100 + 1) * 10")
        Harness.Same(1500D, r.Cells("Net Present Value").Value, "net present value")
        Harness.Same(490D, r.Cells("Gain or Loss").Value, "gain")
    End Sub

    Public Sub TestBhavcopyImportReadsBseAndNse()
        Dim f As calnevel.bsenseimport1 = calnevel.My.MyProject.Forms.bsenseimport1
        f.Show()
        f.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "stocks", "EQ_ISINCODE_310314.CSV")
        ' The first two files are in the two accepted layouts; the third is a plain price file and
        ' must be refused.
        f.Button2.PerformClick()
        f.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "stocks", "cm01APR2014bhav.csv")
        f.Button2.PerformClick()
        f.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "stocks", "prices.csv")
        f.Button2.PerformClick()
        Harness.Check(Harness.Messages.Any(Function(x) x.Contains("not a BSE or NSE bhavcopy")), "other csv refused")
        ' A line that the database refuses (a NUL in its symbol) leaves the lines after it imported.
        f.TextBox1.Text = IO.Path.Combine(IO.Path.GetTempPath(), "bhav-refused.csv")
        ' The file has a header and two data lines. The NUL character makes the database reject
        ' the first line.
        IO.File.WriteAllText(f.TextBox1.Text, "SYMBOL,HIGH,LOW,CLOSE,TIMESTAMP" & vbLf & "X" & Chr(0) & ",2,1,1,01-APR-2014" & vbLf & "WIPRO,2,1,1.5,01-APR-2014")
        f.Button2.PerformClick()
        ' The last message reports one record, so the rejected line is not counted as imported.
        Harness.Check(Harness.Messages.Last().Contains("|1 records imported."), "refused line not counted")
        Dim t As DataTable = Sql("select code1,sec1,eod1,high1,low1,date1 from secdata1 where code1<>'WIPRO' order by code1")
        Harness.Same(1, Sql("select code1 from secdata1 where code1='WIPRO'").Rows.Count, "line after the refused one imported")
        ' The rows from the first two files sum to 4, with the crafted file's row excluded from
        ' this query.
        Harness.Same(4, t.Rows.Count, "rows")
        ' Columns are code, name, close, high, low and date. The date is compared as its ToString
        ' text, so both sides follow the current culture.
        Harness.Same("500209|INFOSYS LTD|3290.75|3300.5|3250.25|" & #3/31/2014#.ToString, String.Join("|", t.Rows(0).ItemArray), "BSE row")
        Harness.Same("INFY|INFY|3310.4|3320|3280.5|" & #4/1/2014#.ToString, String.Join("|", t.Rows(2).ItemArray), "NSE row")
    End Sub

    Public Sub TestSeciImportsPriceCsv()
        Harness.MainWindow().ToolStripMenuItem13.PerformClick()
        Dim f As calnevel.seci1 = calnevel.My.MyProject.Forms.seci1
        f.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "stocks", "prices.csv")
        f.Button2.PerformClick()
        ' The file's header line is skipped, leaving a single imported record.
        Harness.Check(Harness.Messages.Any(Function(x) x.Contains("1 records imported.")), "header skipped")
        Harness.Same("WIPRO|WIPRO LTD|560.5|565|555.25|" & #4/2/2014#.ToString, String.Join("|", Sql("select code1,sec1,eod1,high1,low1,date1 from secdata1").Rows(0).ItemArray), "row")
    End Sub

    Public Sub TestSearchByCodeAndByName()
        Dim dw As New calnevel.DatabaseWriter
        dw.insertdata1("insert into secdata1(code1,sec1,eod1,date1) values('500209','INFOSYS LTD',3290,'2014-03-31')")
        dw.insertdata1("insert into secdata1(code1,sec1,eod1,date1) values('INFY','INFY',3310,'2014-04-01')")
        dw.insertdata1("insert into secdata1(code1,sec1,eod1,date1) values('TCS','TCS',2145,'2014-04-01')")
        Dim m As calnevel.MDIParent1 = Harness.MainWindow()
        m.SearchByCodeToolStripMenuItem.PerformClick()
        Dim f1 As calnevel.stockr1 = calnevel.My.MyProject.Forms.stockr1
        f1.TextBox1.Text = "inf"
        f1.Button1.PerformClick()
        ' "inf" matches the code regardless of case. The numeric code and the third code do not
        ' contain it.
        Harness.Same("INFY", String.Join(",", f1.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Code").Value)), "by code")
        m.SearchByNameToolStripMenuItem.PerformClick()
        Dim f2 As calnevel.stockr2 = calnevel.My.MyProject.Forms.stockr2
        f2.TextBox1.Text = "infosys"
        f2.Button1.PerformClick()
        ' The name search finds only the row whose name contains "infosys" in any case.
        Harness.Same("500209", String.Join(",", f2.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("Code").Value)), "by name")
    End Sub
End Class
