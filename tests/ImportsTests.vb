''' <summary>
''' Import > QIF Format / Microsoft Money Export QIF Files (qifimport1 and qifall1), every import
''' path of upload1.Button2_Click and its sample link's ecv1. Text files are in tests/data/imports; the .xls
''' workbooks are written here with NPOI.
''' </summary>
Public Class ImportsTests
    Private Shared ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture

    ''' <summary>tr1 as "payee|date|debit|credit|account|category" lines, in id order.</summary>
    Private Shared Function Rows(Optional ByVal query As String = "select payee, date, amount, credit1, accounts1, category from tr1 order by id") As List(Of String)
        Dim list As New List(Of String)
        Using c1 As New SqlCeConnection(calnevel.My.MySettings.Default.Test11ConnectionString)
            c1.Open()
            Dim r1 As SqlCeDataReader = New SqlCeCommand(query, c1).ExecuteReader()
            While r1.Read()
                Dim parts As New List(Of String)
                For i As Integer = 0 To r1.FieldCount - 1
                    Dim v As Object = r1.GetValue(i)
                    If TypeOf v Is Date Then
                        parts.Add(CDate(v).ToString("yyyy-MM-dd", Inv))
                    ElseIf TypeOf v Is Decimal Then
                        parts.Add(CDec(v).ToString("0.00", Inv))
                    Else
                        parts.Add(Convert.ToString(v, Inv))
                    End If
                Next
                list.Add(String.Join("|", parts))
            End While
            r1.Close()
        End Using
        Return list
    End Function

    ''' <summary>A Sheet1 workbook; a Date is written as a date cell, a Double as a number, Nothing as no cell.</summary>
    Private Shared Function WriteXls(ByVal name As String, ByVal sheetRows As Object()()) As String
        Dim wb As New NPOI.HSSF.UserModel.HSSFWorkbook()
        Dim sh As NPOI.SS.UserModel.ISheet = wb.CreateSheet("Sheet1")
        Dim dateStyle As NPOI.SS.UserModel.ICellStyle = wb.CreateCellStyle()
        dateStyle.DataFormat = wb.CreateDataFormat().GetFormat("m/d/yyyy")
        For r As Integer = 0 To sheetRows.Length - 1
            Dim row As NPOI.SS.UserModel.IRow = sh.CreateRow(r)
            For c As Integer = 0 To sheetRows(r).Length - 1
                Dim v As Object = sheetRows(r)(c)
                If v Is Nothing Then Continue For
                Dim cell As NPOI.SS.UserModel.ICell = row.CreateCell(c)
                If TypeOf v Is Date Then
                    cell.SetCellValue(CDate(v))
                    cell.CellStyle = dateStyle
                ElseIf TypeOf v Is Double Then
                    cell.SetCellValue(CDbl(v))
                Else
                    cell.SetCellValue(CStr(v))
                End If
            Next
        Next
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), name)
        Using fs As New IO.FileStream(path, IO.FileMode.Create)
            wb.Write(fs)
        End Using
        Return path
    End Function

    ''' <summary>Adds the account, clicks the Import menu item and returns the upload1 it opened.</summary>
    Private Shared Function OpenUpload(ByVal item As ToolStripMenuItem, ByVal account As String) As calnevel.upload1
        If account <> "" Then Harness.Exec("insert into tbalances1 (name1, balance) values (@p0, '0')", account)
        item.PerformClick()
        Harness.Pump(50)
        Return calnevel.My.MyProject.Forms.upload1
    End Function

    ''' <summary>Upload with the Excel radio, as Browse for an .xls file leaves the form.</summary>
    Private Shared Sub UploadExcel(ByVal f As calnevel.upload1, ByVal path As String)
        f.TextBox2.Text = path
        f.RadioButton2.Checked = True
        f.Button2.PerformClick()
        Harness.Pump(50)
    End Sub

    Private Shared Function TransactionsShown() As Boolean
        Return calnevel.My.MyProject.Forms.transall1.Visible
    End Function

    ''' <summary>State Bank of India: rows below "Txn Date"/"Value Date"; blank amounts hold a space or nothing; row 4 has a bad date.</summary>
    Private Shared Function SbiFile() As String
        Return WriteXls("sbi1.xls", {
            New Object() {"Account Name", "Me"},
            New Object() {"Txn Date", "Value Date", "Description", "Ref No./Cheque No.", "Debit", "Credit", "Balance"},
            New Object() {#1/5/2014#, #1/5/2014#, "Grocer Mart", " ", 12.5, Nothing, 987.5},
            New Object() {"bad", "bad", "Broken", " ", 1.0, " ", 986.5},
            New Object() {#1/13/2014#, #1/13/2014#, "Salary", " ", " ", 1000.0, 1986.5}})
    End Function

    ''' <summary>ICICI Excel: data two rows below "No  ", from the row numbered 1; "Dr   "/"Cr   " marks, none on the last row; day/month/year text dates.</summary>
    Private Shared Function IciciFile() As String
        Return WriteXls("icici1.xls", {
            New Object() {"Statement"},
            New Object() {"No  ", "Transaction ID", "Txn Posted Date", "Value Date", "Cheque no.", "Description", "Cr/Dr", "Amount"},
            New Object() {"-"},
            New Object() {1.0, "S1", "05/01/2014", "05/01/2014", "-", "Grocer Mart", "Dr   ", 12.5},
            New Object() {2.0, "S2", "13/01/2014", "13/01/2014", "-", "Salary", "Cr   ", 1000.0},
            New Object() {3.0, "S3", "14/01/2014", "14/01/2014", "-", "Closing", "", 0.0}})
    End Function

    ''' <summary>Citibank India: an "Account" line, data three rows below "Date"/"Description", rows until "Total".</summary>
    Private Shared Function CitiFile() As String
        Return WriteXls("citi1.xls", {
            New Object() {"Account Number : 12345"},
            New Object() {"Statement"},
            New Object() {"Date", "Description", "Debit", "Credit", "Balance"},
            New Object() {"-"},
            New Object() {"Opening"},
            New Object() {"05/01/2014", "Grocer Mart", 12.5, Nothing, 987.5},
            New Object() {"13/01/2014", "Salary", Nothing, 1000.0, 1987.5},
            New Object() {Nothing, "Total"}})
    End Function

    Public Sub TestUploadWithoutAccountSaysSoAndDisablesUpload()
        Dim f As calnevel.upload1 = OpenUpload(Harness.MainWindow().ExcelOrCSVFormatToolStripMenuItem, "")
        Harness.Check(Harness.Messages.Any(Function(m) m.Contains("Please add accounts")), "asks for accounts")
        Harness.Check(Not f.Button2.Enabled, "Upload disabled")
    End Sub

    Public Sub TestCsvImportAddsRowsWithCategoriesAndDropsBadLines()
        Harness.Exec("insert into rules1 (payee, category) values ('Grocer Mart', 'Food')")
        Dim f As calnevel.upload1 = OpenUpload(Harness.MainWindow().ExcelOrCSVFormatToolStripMenuItem, "Savings")
        f.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "imports", "statement.csv")
        f.RadioButton1.Checked = True
        f.Button2.PerformClick()
        Harness.Pump(50)
        ' $ and parentheses are stripped, empty fields read 0, and the line with a bad date is dropped.
        Harness.Same("Grocer Mart|2014-01-05|12.50|0.00|Savings|Food;Salary|2014-01-06|0.00|1000.00|Savings|Misc;Fuel Stop|2014-01-07|40.00|0.00|Savings|Misc",
                     String.Join(";", Rows()), "tr1")
        Harness.Check(TransactionsShown(), "transall1 shown")
    End Sub

    Public Sub TestSampleLinkShowsEcv1()
        Dim f As calnevel.upload1 = OpenUpload(Harness.MainWindow().ExcelOrCSVFormatToolStripMenuItem, "Savings")
        Harness.Check(f.LinkLabel1.Visible, "link shown for Excel or CSV")
        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.LinkLabel1, {New LinkLabelLinkClickedEventArgs(f.LinkLabel1.Links(0))})
        Harness.Pump(50)
        Dim e As calnevel.ecv1 = calnevel.My.MyProject.Forms.ecv1
        Harness.Check(e.Visible AndAlso e.PictureBox1.Image IsNot Nothing AndAlso e.PictureBox2.Image IsNot Nothing, "ecv1 shows the samples")
    End Sub

    Public Sub TestExcelImportThroughJet()
        calnevel.My.MySettings.Default.excel1 = "mdac1"
        Harness.Exec("insert into rules1 (payee, category) values ('Grocer Mart', 'Food')")
        Dim path As String = WriteXls("jet1.xls", {
            New Object() {"Date", "Payee", "Debit", "Credit"},
            New Object() {#1/5/2014#, "Grocer Mart", 12.5, 0.0},
            New Object() {#1/6/2014#, "Salary", 0.0, 1000.0}})
        UploadExcel(OpenUpload(Harness.MainWindow().ExcelOrCSVFormatToolStripMenuItem, "Savings"), path)
        ' The header row is not a transaction; fitid runs on from getidcnt1 + 1.
        Harness.Same("Grocer Mart|2014-01-05|12.50|0.00|Savings|Food|1;Salary|2014-01-06|0.00|1000.00|Savings|Misc|2",
                     String.Join(";", Rows("select payee, date, amount, credit1, accounts1, category, fitid from tr1 order by id")), "tr1")
        Harness.Check(TransactionsShown(), "transall1 shown")
    End Sub

    Public Sub TestExcelImportWithoutJet()
        calnevel.My.MySettings.Default.excel1 = "excel1"
        Dim path As String = WriteXls("excel1.xls", {
            New Object() {#1/5/2014#, "Grocer Mart", 12.5, Nothing},
            New Object() {#1/6/2014#, "Salary", Nothing, 1000.0}})
        UploadExcel(OpenUpload(Harness.MainWindow().ExcelOrCSVFormatToolStripMenuItem, "Savings"), path)
        ' No header: the first row is a transaction, and blank cells read 0.
        Harness.Same("Grocer Mart|2014-01-05|12.50|0.00|Savings|Misc;Salary|2014-01-06|0.00|1000.00|Savings|Misc", String.Join(";", Rows()), "tr1")
    End Sub

    Public Sub TestSbiImportReportsAndSkipsFailingRows()
        UploadExcel(OpenUpload(Harness.MainWindow().StateBankOfIndiaFormatToolStripMenuItem, "SBI"), SbiFile())
        Harness.Check(Harness.Messages.Any(Function(m) m.Contains("error in row 4")), "failing row reported")
        Harness.Same("Grocer Mart|2014-01-05|12.50|0.00|SBI|Misc;Salary|2014-01-13|0.00|1000.00|SBI|Misc", String.Join(";", Rows()), "tr1")
        Harness.Check(TransactionsShown(), "transall1 shown")
    End Sub

    Public Sub TestIciciTextImportSwapsDayAndMonth()
        calnevel.My.MySettings.Default.icici1 = "text1"
        Dim f As calnevel.upload1 = OpenUpload(Harness.MainWindow().ICICIBankFormatToolStripMenuItem, "ICICI")
        ' The ICICI export is tab-separated text in an .xls file; its dates are day/month/year.
        UploadExcel(f, IO.Path.Combine(Harness.DataDir, "imports", "icici.xls"))
        Harness.Same("Grocer Mart|2014-01-05|12.50|0.00|ICICI|Misc;Salary|2014-01-13|0.00|1000.00|ICICI|Misc", String.Join(";", Rows()), "tr1")
        Harness.Check(TransactionsShown(), "transall1 shown")
    End Sub

    Public Sub TestIciciExcelImport()
        calnevel.My.MySettings.Default.icici1 = "excel1"
        UploadExcel(OpenUpload(Harness.MainWindow().ICICIBankFormatToolStripMenuItem, "ICICI"), IciciFile())
        Harness.Same("Grocer Mart|2014-01-05|12.50|0.00|ICICI|Misc;Salary|2014-01-13|0.00|1000.00|ICICI|Misc", String.Join(";", Rows()), "tr1")
        Harness.Check(Not Harness.Messages.Any(Function(m) m.Contains("error reading row")), "unmarked row passed over")
    End Sub

    Public Sub TestCitiImportUpdatesAccountBalance()
        UploadExcel(OpenUpload(Harness.MainWindow().CitibankIndiaFormatToolStripMenuItem, "Citi"), CitiFile())
        Harness.Same("Grocer Mart|2014-01-05|12.50|0.00|Citi|Misc;Salary|2014-01-13|0.00|1000.00|Citi|Misc", String.Join(";", Rows()), "tr1")
        Harness.Same("1987.50|2014-01-13|Account Number : 12345", String.Join(";", Rows("select balance, date1, acctid from tbalances1")), "account")
        Harness.Check(TransactionsShown(), "transall1 shown")
    End Sub

    Public Sub TestImportsAfterEarlierRowsTakeUnusedFitids()
        ' fitid is unique and savep1.checkfitid1 gives a row its id as fitid: each importer must
        ' start above the highest id, or its rows are refused.
        Harness.Exec("insert into tbalances1 (name1, balance) values ('Savings', '0')")
        Harness.Exec("insert into tr1 (payee, date, amount, credit1, fitid) values ('Rent', '1/1/2014', '500', '0', '1')")
        UploadExcel(OpenUpload(Harness.MainWindow().StateBankOfIndiaFormatToolStripMenuItem, ""), SbiFile())
        UploadExcel(OpenUpload(Harness.MainWindow().CitibankIndiaFormatToolStripMenuItem, ""), CitiFile())
        calnevel.My.MySettings.Default.icici1 = "excel1"
        UploadExcel(OpenUpload(Harness.MainWindow().ICICIBankFormatToolStripMenuItem, ""), IciciFile())
        calnevel.My.MySettings.Default.icici1 = "text1"
        UploadExcel(OpenUpload(Harness.MainWindow().ICICIBankFormatToolStripMenuItem, ""), IO.Path.Combine(Harness.DataDir, "imports", "icici.xls"))
        Dim f As calnevel.upload1 = OpenUpload(Harness.MainWindow().ExcelOrCSVFormatToolStripMenuItem, "")
        f.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "imports", "statement.csv")
        f.RadioButton1.Checked = True
        f.Button2.PerformClick()
        Harness.Pump(50)
        Harness.Same(12, Rows().Count, "rows: 1 by hand, 2 each from SBI, Citibank, ICICI Excel and text, 3 CSV")
    End Sub

    Private Shared Sub ImportQif()
        Harness.MainWindow().QIFFormatToolStripMenuItem.PerformClick()
        Harness.Pump(50)
        Dim f As calnevel.qifimport1 = calnevel.My.MyProject.Forms.qifimport1
        f.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "imports", "money.qif")
        f.Button2.PerformClick()
        Harness.Pump(50)
    End Sub

    Public Sub TestQifImportCreatesAccountAndTransactions()
        Harness.Exec("insert into rules1 (payee, category) values ('ShopRent', 'Housing')")
        ImportQif()
        ' The opening balance makes the account; P and M make the payee; a negative amount is a
        ' debit, a positive one a credit; updateall sets categories from rules1.
        Harness.Same("Car Loan|Bank|1000.00|2014-01-01", String.Join(";", Rows("select name1, type1, balance, date1 from tbalances1")), "account")
        Harness.Same("ShopRent|2014-01-05|250.00|0.00|Car Loan|Housing;Salary|2014-01-06|0.00|300.00|Car Loan|Misc", String.Join(";", Rows()), "tr1")
        Harness.Check(TransactionsShown(), "transall1 shown")
    End Sub

    Public Sub TestQifReimportDeletesDuplicatesBeforeInsert()
        ImportQif()
        ImportQif()
        ' Each record replaces the row of the same payee, date and amount; the account exists and
        ' its balance is not added twice for the same date.
        Harness.Same("ShopRent|250.00|0.00|3;Salary|0.00|300.00|4", String.Join(";", Rows("select payee, amount, credit1, fitid from tr1 order by id")), "tr1")
        Harness.Same("1000.00", String.Join(";", Rows("select balance from tbalances1")), "balance")
    End Sub

    Public Sub TestQifWithoutOpeningBalanceUsesTheChosenAccount()
        Harness.Exec("insert into tbalances1 (name1, type1, balance) values ('Wallet', 'Cash', 0)")
        Harness.MainWindow().QIFFormatToolStripMenuItem.PerformClick()
        Harness.Pump(50)
        Dim f As calnevel.qifimport1 = calnevel.My.MyProject.Forms.qifimport1
        f.ComboBox1.SelectedItem = "Wallet"
        f.TextBox1.Text = IO.Path.Combine(Harness.DataDir, "imports", "cash.qif")
        f.Button2.PerformClick()
        Harness.Same("Tea|Wallet", String.Join(";", Rows("select payee, accounts1 from tr1")), "tr1")
    End Sub
End Class
