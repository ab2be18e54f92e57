''' <summary>
''' Imports bank statement transactions, or payee-to-category rules, from a CSV or Excel file into a
''' SQL Server CE database, then shows the result in DataGridView1. The rules1 field switches the
''' importers, getcount and LoadGrid between the tr1 transaction table and the rules1 table.
''' Button2_Click chooses the CSV reader or a spreadsheet reader from the radio buttons and the
''' bank1, icici1 and excel1 settings. Each importer in this class inserts rows, then calls
''' updateall to re-tag tr1 categories from rules1, then LoadGrid to rebind the grid. The
''' spreadsheet importers number fitid from one past qifall1.getidcnt1 and advance it only after a
''' successful insert.
''' </summary>
Public Class upload1
    ''' <summary>
    ''' Mode switch: "csv1" targets tr1 and any other value targets rules1. upload1_Load sets it
    ''' from My.Settings.rules1, and Button2_Click copies it to TransactionManager.
    ''' </summary>
    Public rules1 As String


    ''' <summary>
    ''' Reads the first worksheet of the workbook named in TextBox2. In statement mode, column 1
    ''' holds the date, column 3 the payee, column 5 the debit and column 6 the credit. In rules
    ''' mode, columns 1 and 2 hold payee and category.
    ''' </summary>
    Sub importsbiall1()
        Dim a1 As Integer

        Dim con1 As New SqlServerCe.SqlCeConnection
        con1.ConnectionString = My.Settings.Test11ConnectionString
        con1.Open()

        Dim com1 As New SqlServerCe.SqlCeCommand
        com1.Connection = con1

        If Me.rules1 = "csv1" Then
            com1.CommandText = "Delete from tr1"
        Else
            com1.CommandText = "Delete from rules1"
        End If

        Dim idcnt1 As Integer

        Dim qif11 As New qifall1
        idcnt1 = qif11.getidcnt1 + 1

        Dim objex1, excel1, c1 As Object
        Try
        objex1 = CreateObject("Excel.Application")
        Dim i1 As Integer

        excel1 = objex1.Workbooks.Open(TextBox2.Text)
        c1 = excel1.Worksheets(1)


        ' Looks for a header row within rows 1 to 111 whose first two cells are "Txn Date" and
        ' "Value Date". Data starts on the next row. If no row matches, a1 keeps its default of 0.
        For i1 = 1 To 111
            If c1.cells(i1, 1).value = "Txn Date" Then
                If c1.cells(i1, 2).value = "Value Date" Then
                    a1 = i1 + 1
                    ' Leaving the loop on the first match means the earliest matching header row
                    ' wins.
                    GoTo aga1
                End If
            End If

        Next
aga1:
        Dim cell11 As String


        cell11 = c1.cells(a1, 1).value

        ' A blank first cell yields Nothing, which equals "" in a VB string compare, so the first
        ' empty date cell ends the import.
        Do Until cell11 = ""
            Try
                If Me.rules1 = "csv1" Then
                    ' Blank debit or credit cells are written back as 0 in the open sheet so the
                    ' Convert.ToDecimal calls below succeed. Close(False) later discards this
                    ' change, so the file on disk is not altered.
                    If Trim(CStr(c1.cells(a1, 6).value)) = "" Then c1.cells(a1, 6).value = 0
                    If Trim(CStr(c1.cells(a1, 5).value)) = "" Then c1.cells(a1, 5).value = 0

                    com1.CommandText = "Insert into tr1 (date, payee,amount, credit1,accounts1,fitid) values(@date, @payee, @amount, @credit1, @accounts1, @fitid)"
                    com1.Parameters.Clear()
                    ' A string cell is parsed with the current culture, which upload1_Load sets to
                    ' en-US.
                    com1.Parameters.AddWithValue("@date", Convert.ToDateTime(c1.cells(a1, 1).value))
                    com1.Parameters.AddWithValue("@payee", c1.cells(a1, 3).value.ToString)
                    com1.Parameters.AddWithValue("@amount", Convert.ToDecimal(Trim(c1.cells(a1, 5).value.ToString)))
                    com1.Parameters.AddWithValue("@credit1", Convert.ToDecimal(Trim(c1.cells(a1, 6).value.ToString)))
                    ' Every imported row is tagged with the account chosen in ComboBox1.
                    com1.Parameters.AddWithValue("@accounts1", ComboBox1.SelectedItem.ToString)
                    com1.Parameters.AddWithValue("@fitid", idcnt1.ToString)
                Else
                    com1.CommandText = "Insert into rules1 (payee,category) values(@payee, @category)"
                    com1.Parameters.Clear()
                    com1.Parameters.AddWithValue("@payee", CStr(c1.cells(a1, 1).value))
                    com1.Parameters.AddWithValue("@category", CStr(c1.cells(a1, 2).value))
                End If

                com1.ExecuteNonQuery()
                idcnt1 += 1
            Catch ex As Exception
                MsgBox("error in row " & a1)

            End Try
            a1 = a1 + 1
            cell11 = c1.cells(a1, 1).value

        Loop

        Finally
        ' The Finally block closes the workbook without saving, quits Excel and closes the
        ' connection, even when an error escapes. updateall and LoadGrid below run only if nothing
        ' escaped.
        c1 = Nothing
        If excel1 IsNot Nothing Then excel1.Close(False)
        excel1 = Nothing
        If objex1 IsNot Nothing Then objex1.Quit()

        con1.Close()
        End Try
        updateall()
        LoadGrid()

    End Sub

    ''' <summary>
    ''' Reads a spreadsheet whose data begins at a row numbered "1". In statement mode, column 7 is
    ''' a debit/credit marker, column 3 a day/month/year date, column 6 the payee and column 8 the
    ''' amount. Rules mode reads payee and category from columns 1 and 2.
    ''' </summary>
    Sub importicici1()

        Dim a1 As Integer

        Dim con1 As New SqlServerCe.SqlCeConnection
        con1.ConnectionString = My.Settings.Test11ConnectionString
        con1.Open()

        Dim com1 As New SqlServerCe.SqlCeCommand
        com1.Connection = con1

        If Me.rules1 = "csv1" Then
            com1.CommandText = "Delete from tr1"
        Else
            com1.CommandText = "Delete from rules1"
            ' Only rules mode runs its delete here, so a rules import replaces the whole rules1
            ' table.
            com1.ExecuteNonQuery()
        End If


        Dim objex1, excel1, c1 As Object
        Try
        objex1 = CreateObject("Excel.Application")
        Dim i1 As Integer

        excel1 = objex1.Workbooks.Open(TextBox2.Text)
        c1 = excel1.Worksheets(1)

        ' The header cell must be exactly "No  " with two trailing spaces. The row two below it
        ' must read "1", and that row becomes the first data row.
        For i1 = 1 To 111
            If c1.cells(i1, 1).value = "No  " Then
                If c1.cells(i1 + 2, 1).value = "1" Then
                    a1 = i1 + 2
                    GoTo aga1
                End If
            End If

        Next
aga1:
        Dim d1 As New Globalization.CultureInfo("en-GB", True)
        Dim cell11 As String

        Dim idcnt1 As Integer = 0


        Dim qif11 As New qifall1
        idcnt1 = qif11.getidcnt1 + 1

        cell11 = c1.cells(a1, 1).value

        Do Until cell11 = ""

            Try
                If Me.rules1 = "csv1" Then

                    ' Marker "Dr   " puts column 8 into amount with credit1 = 0. "Cr   " does the
                    ' reverse. Both markers must match exactly, trailing spaces included.
                    If c1.cells(a1, 7).value = "Dr   " Then
                        com1.CommandText = "Insert into tr1 (date, payee,amount, credit1,accounts1,fitid) values(@date, @payee, @amount, @credit1, @accounts1, @fitid)"
                        com1.Parameters.Clear()
                        com1.Parameters.AddWithValue("@date", parsedate1(Trim(c1.cells(a1, 3).value.ToString)))
                        com1.Parameters.AddWithValue("@payee", c1.cells(a1, 6).value.ToString)
                        com1.Parameters.AddWithValue("@amount", Convert.ToDecimal(Trim(c1.cells(a1, 8).value.ToString)))
                        com1.Parameters.AddWithValue("@credit1", 0D)
                        com1.Parameters.AddWithValue("@accounts1", ComboBox1.SelectedItem.ToString)
                        com1.Parameters.AddWithValue("@fitid", idcnt1.ToString)

                    Else
                        If c1.cells(a1, 7).value = "Cr   " Then
                            com1.CommandText = "Insert into tr1 (date, payee,amount, credit1,accounts1,fitid) values(@date, @payee, @amount, @credit1, @accounts1, @fitid)"
                            com1.Parameters.Clear()
                            com1.Parameters.AddWithValue("@date", parsedate1(Trim(c1.cells(a1, 3).value.ToString)))
                            com1.Parameters.AddWithValue("@payee", c1.cells(a1, 6).value.ToString)
                            com1.Parameters.AddWithValue("@amount", 0D)
                            com1.Parameters.AddWithValue("@credit1", Convert.ToDecimal(Trim(c1.cells(a1, 8).value.ToString)))
                            com1.Parameters.AddWithValue("@accounts1", ComboBox1.SelectedItem.ToString)
                            com1.Parameters.AddWithValue("@fitid", idcnt1.ToString)
                        Else
                            ' Rows with any other marker jump past the insert and past the idcnt1
                            ' increment, so no fitid is used up.
                            GoTo nextrow1
                        End If
                    End If

                Else
                    com1.CommandText = "Insert into rules1 (payee,category) values(@payee, @category)"
                    com1.Parameters.Clear()
                    com1.Parameters.AddWithValue("@payee", CStr(c1.cells(a1, 1).value))
                    com1.Parameters.AddWithValue("@category", CStr(c1.cells(a1, 2).value))
                End If
                com1.ExecuteNonQuery()
                idcnt1 += 1

            Catch ex As Exception
                ' The row number and the exception text are shown, then the import goes on with
                ' the next row.
                MsgBox("error reading row " & a1 & vbCrLf & ex.Message.ToString, MsgBoxStyle.Information, "Information")
            End Try
nextrow1:

            a1 = a1 + 1
            cell11 = c1.cells(a1, 1).value

        Loop

        Finally
        c1 = Nothing
        If excel1 IsNot Nothing Then excel1.Close(False)
        excel1 = Nothing
        If objex1 IsNot Nothing Then objex1.Quit()

        con1.Close()
        End Try

        updateall()
        LoadGrid()

    End Sub


    ''' <summary>
    ''' Swaps the first two slash-separated parts, turning day/month/year into month/day/year for
    ''' the en-US culture set in upload1_Load. Anything after the second slash stays in the third
    ''' part. Input with fewer than two slashes throws IndexOutOfRangeException.
    ''' </summary>
    Function parsedate1(ByVal str1 As String) As DateTime
        Dim ss1() As String
        ss1 = str1.Split("/")

        Return Convert.ToDateTime(ss1(1) & "/" & ss1(0) & "/" & ss1(2))

    End Function


    ''' <summary>
    ''' Reads the first worksheet from row 1 with no header search. In statement mode the columns
    ''' are date, payee, debit and credit. In rules mode they are payee and category. Reading stops
    ''' at the first blank cell in column 1.
    ''' </summary>
    Sub importrulesall1()


        Dim con1 As New SqlServerCe.SqlCeConnection
        con1.ConnectionString = My.Settings.Test11ConnectionString
        con1.Open()

        Dim com1 As New SqlServerCe.SqlCeCommand
        com1.Connection = con1

        If Me.rules1 = "csv1" Then
            com1.CommandText = "Delete from tr1"
        Else
            com1.CommandText = "Delete from rules1"
        End If

        Dim objex1, excel1, c1 As Object
        objex1 = CreateObject("Excel.Application")
        Dim i1 As Integer

        excel1 = objex1.Workbooks.Open(TextBox2.Text)
        c1 = excel1.Worksheets(1)

        Dim qif11 As New qifall1
        ' Like every importer, this one starts one past getidcnt1: a tr1 row's fitid is never
        ' above its id, so this fitid is not in use yet.
        Dim idcnt1 As Integer = qif11.getidcnt1 + 1

        i1 = 1
        Dim cell11 As String

        cell11 = c1.cells(i1, 1).value

        Do Until cell11 = ""
            Try
                If Me.rules1 = "csv1" Then
                    com1.CommandText = "Insert into tr1 (date, payee,amount, credit1,accounts1,fitid) values(@date, @payee, @amount, @credit1, @accounts1, @fitid)"
                    com1.Parameters.Clear()
                    com1.Parameters.AddWithValue("@date", Convert.ToDateTime(c1.cells(i1, 1).value))
                    com1.Parameters.AddWithValue("@payee", c1.cells(i1, 2).value.ToString)
                    ' A blank cell comes back as Nothing, which Convert.ToDecimal turns into 0.
                    com1.Parameters.AddWithValue("@amount", Convert.ToDecimal(c1.cells(i1, 3).value))
                    com1.Parameters.AddWithValue("@credit1", Convert.ToDecimal(c1.cells(i1, 4).value))
                    com1.Parameters.AddWithValue("@accounts1", ComboBox1.SelectedItem.ToString)
                    com1.Parameters.AddWithValue("@fitid", idcnt1.ToString)
                Else
                    com1.CommandText = "Insert into rules1 (payee,category) values(@payee, @category)"
                    com1.Parameters.Clear()
                    com1.Parameters.AddWithValue("@payee", CStr(c1.cells(i1, 1).value))
                    com1.Parameters.AddWithValue("@category", CStr(c1.cells(i1, 2).value))
                End If

                ' The empty Catch below drops failing rows silently. Since the increment follows
                ' ExecuteNonQuery, they do not advance idcnt1.
                com1.ExecuteNonQuery()
                idcnt1 += 1
            Catch ex As Exception

            End Try


            i1 = i1 + 1
            cell11 = c1.cells(i1, 1).value

        Loop

        c1 = Nothing
        excel1 = Nothing
        objex1.Quit()

        con1.Close()


        updateall()
        LoadGrid()

    End Sub


    ''' <summary>
    ''' Every line, a header included, is sent to insertdata. Splitting is on plain commas with no
    ''' quote handling, so a comma inside a payee shifts the later fields.
    ''' </summary>
    Sub uploadcsvall(ByVal filename1 As String)

        Dim sr1 As IO.StreamReader

        sr1 = My.Computer.FileSystem.OpenTextFileReader(filename1)
        Dim sarr1 As String
        Dim a1 As Integer

        a1 = getcount()
        a1 = a1 + 1

        Do Until sr1.Peek() = -1
            sarr1 = sr1.ReadLine()
            ' Removing "$", brackets and apostrophes turns "($12.50)" into "12.50", so a bracketed
            ' negative is stored as a positive amount.
            sarr1 = sarr1.Replace("$", "")
            sarr1 = sarr1.Replace("(", "")
            sarr1 = sarr1.Replace(")", "")
            sarr1 = sarr1.Replace("'", "")

            Dim ss1 As String() = sarr1.Split(",")
            For jj1 As Integer = 0 To ss1.Length - 1
                ' Empty fields become "0" so the decimal conversions succeed. In rules mode an
                ' empty category is also stored as "0". An empty line splits to one field, which
                ' later fails in insertdata and is skipped.
                If ss1(jj1) = "" Then ss1(jj1) = "0"

            Next
            insertdata(ss1, a1)

            a1 = a1 + 1

        Loop

        sr1.Close()
        updateall()
        LoadGrid()
    End Sub


    ''' <summary>
    ''' Inserts one split CSV line over a fresh connection. Statement fields are date, payee, debit
    ''' and credit in that order. Rules fields are payee and category.
    ''' </summary>
    Sub insertdata(ByVal ar1() As String, ByVal k As Integer)

        Dim dt1 As Integer
        dt1 = 0

        Using con1 As New SqlServerCe.SqlCeConnection
            con1.ConnectionString = My.Settings.Test11ConnectionString
            con1.Open()

            Dim com1 As New SqlServerCe.SqlCeCommand
            com1.Connection = con1


            ' fitid is one past the current max(id) of tr1, so it is not in use yet. On an empty
            ' table max returns NULL, GetInt32 throws, the empty Catch swallows it, and dt1 stays 0.
            com1.CommandText = "Select max(id) from tr1"
            Dim read1 As SqlServerCe.SqlCeDataReader
            read1 = com1.ExecuteReader
            Do While read1.Read
                Try
                    dt1 = read1.GetInt32(0)
                Catch ex As Exception

                End Try
            Loop

            read1.Close()

            ' Conversion failures, such as a bad date, a non-numeric amount or too few fields,
            ' reach the empty outer Catch and skip the row silently.
            Try

                If Me.rules1 = "csv1" Then
                    com1.CommandText = "Insert into tr1 (payee,date,amount,credit1,accounts1,fitid) values(@payee, @date, @amount, @credit1, @accounts1, @fitid)"
                    com1.Parameters.Clear()
                    com1.Parameters.AddWithValue("@payee", ar1(1))
                    com1.Parameters.AddWithValue("@date", Convert.ToDateTime(ar1(0)))
                    com1.Parameters.AddWithValue("@amount", Convert.ToDecimal(ar1(2)))
                    com1.Parameters.AddWithValue("@credit1", Convert.ToDecimal(ar1(3)))
                    com1.Parameters.AddWithValue("@accounts1", ComboBox1.SelectedItem.ToString)
                    com1.Parameters.AddWithValue("@fitid", (dt1 + 1).ToString)
                Else
                    com1.CommandText = "Insert into rules1 (payee,category) values(@payee, @category)"
                    com1.Parameters.Clear()
                    com1.Parameters.AddWithValue("@payee", ar1(0))
                    com1.Parameters.AddWithValue("@category", ar1(1))
                End If

                Try
                    com1.ExecuteNonQuery()
                    dt1 += 1
                Catch ex As Exception
                    ' Only a failing insert is reported, and it shows the SQL text rather than the
                    ' row.
                    MsgBox(com1.CommandText)
                End Try

            Catch ex As Exception

            End Try
            con1.Close()
        End Using


    End Sub

    ''' <summary>
    ''' Returns the row count of tr1 or rules1, depending on rules1.
    ''' </summary>
    Function getcount() As Integer
        Using con1 As New SqlServerCe.SqlCeConnection
            con1.ConnectionString = My.Settings.Test11ConnectionString
            con1.Open()

            Dim com1 As New SqlServerCe.SqlCeCommand
            com1.Connection = con1
            If Me.rules1 = "csv1" Then
                com1.CommandText = "Select count(*) from tr1"
            Else
                com1.CommandText = "Select count(*) from rules1"
            End If

            Dim read1 As SqlServerCe.SqlCeDataReader
            read1 = com1.ExecuteReader
            Do While read1.Read
                getcount = read1.GetInt32(0)
            Loop
            read1.Close()
            con1.Close()
        End Using

    End Function


    ''' <summary>
    ''' Clears every tr1 category, then applies each rule in rules1. A rule sets its category on
    ''' every tr1 row whose payee contains the rule's payee text.
    ''' </summary>
    Sub updateall()


        Dim con1 As New SqlServerCe.SqlCeConnection
        con1.ConnectionString = My.Settings.Test11ConnectionString
        con1.Open()
        Dim com1 As New SqlServerCe.SqlCeCommand
        com1.Connection = con1

        ' A second connection carries the updates while reader1 keeps the first connection busy
        ' reading rules.
        Dim con2 As New SqlServerCe.SqlCeConnection
        con2.ConnectionString = My.Settings.Test11ConnectionString
        con2.Open()

        Dim com2 As New SqlServerCe.SqlCeCommand
        com2.Connection = con2

        Try
        com2.CommandText = "update tr1 set category=''"
        com2.ExecuteNonQuery()

        com1.CommandText = "Select * from rules1"

        Dim reader1 As SqlServerCe.SqlCeDataReader
        reader1 = com1.ExecuteReader

        Do While reader1.Read
            ' The rule is wrapped as "%text%", so a rule "FUEL" tags a payee "ABC FUEL STN". Rules
            ' are applied in reader order, so when several rules match one row, the last one read
            ' wins. A "%" or "_" inside a rule acts as a LIKE wildcard.
            com2.CommandText = "update tr1 set category=@category where payee like @payee"
            com2.Parameters.Clear()
            ' This relies on rules1 returning payee as column 0 and category as column 1 from
            ' Select *. A NULL in either column throws, leaving categories cleared for rules not
            ' yet applied.
            com2.Parameters.AddWithValue("@category", reader1.GetString(1))
            com2.Parameters.AddWithValue("@payee", "%" & reader1.GetString(0) & "%")
            com2.ExecuteNonQuery()
        Loop
        reader1.Close()

        Finally
        con1.Close()
        con2.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Rebinds DataGridView1 to a new DataSet for the current mode. The aliases become the column
    ''' headers vendor, debit and credit. Errors appear only as a message box.
    ''' </summary>
    Sub LoadGrid()
        Dim con1 As String = My.Settings.Test11ConnectionString
        Dim str1 As String

        If Me.rules1 = "csv1" Then
            str1 = "Select date, payee as vendor, category, amount as debit, credit1 as credit from tr1"

        Else
            str1 = "Select payee as vendor, category from rules1"

        End If

        Dim adapter1 As SqlServerCe.SqlCeDataAdapter
        adapter1 = New SqlServerCe.SqlCeDataAdapter(str1, con1)

        Dim ds2 As DataSet

        ds2 = New DataSet

        Try
            adapter1.Fill(ds2, "ViewSortedRs")
            DataGridView1.DataSource = ds2.Tables("ViewSortedRs")
            ' Columns share the grid width, and every cell wraps its text. AutoResizeRow then
            ' grows each row to fit the wrapped text.
            For i1 As Integer = 0 To DataGridView1.Columns.Count - 1
                DataGridView1.Columns(i1).AutoSizeMode = Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
            Next

            For i1 As Integer = 0 To DataGridView1.Rows.Count - 1
                For j1 As Integer = 0 To DataGridView1.Columns.Count - 1
                    DataGridView1.Rows(i1).Cells(j1).Style.WrapMode = DataGridViewTriState.[True]
                Next
                DataGridView1.AutoResizeRow(i1)
            Next

        Catch ex As Exception
            MsgBox("error " & vbCrLf & ex.Message.ToString, MsgBoxStyle.Information, "Information")
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlg1 As New OpenFileDialog

        With dlg1
            .Title = "Please select the csv file"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Filter = "csv files | *.csv"
        End With

        If dlg1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = dlg1.FileName
        End If
        ' RadioButton1 is checked even when the dialog is cancelled, so Button2_Click will take
        ' the CSV path.
        RadioButton1.Checked = True
    End Sub

    Private Sub upload1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the exact value "rules1" selects rules mode; any other setting, empty included,
        ' selects statement mode.
        If My.Settings.rules1 = "rules1" Then
            Me.Text = "Select and Upload Rules"
            Me.rules1 = "rules1"
        Else
            Me.Text = "Select and Upload Statements"
            Me.rules1 = "csv1"
        End If

        ' LinkLabel1 is shown only for the setting "CSV", which falls in statement mode.
        If My.Settings.rules1 = "CSV" Then
            LinkLabel1.Visible = True
        End If

        ' Any bank1 value disables the CSV picker, so only the spreadsheet path stays usable.
        If My.Settings.bank1 <> "" Then
            Button1.Enabled = False
            TextBox1.Enabled = False
        End If
        If My.Settings.bank1 = "icici" Then
            Me.Text = "Upload statements for ICICI Bank in India"
        End If

        If My.Settings.bank1 = "sbi" Then
            Me.Text = "Upload statements for State Bank of India"
        End If
        If My.Settings.bank1 = "citi" Then
            Me.Text = "Upload statements for Citibank in India"
        End If
        ' Defaults are stored for icici1 and excel1, which Button2_Click reads to choose a parser.
        If My.Settings.icici1 = "" Then
            My.Settings.icici1 = "text1"
        End If
        If My.Settings.excel1 = "" Then
            My.Settings.excel1 = "mdac1"
        End If
        My.Settings.Save()

        Button5.Visible = False

        ' Sets the culture used by the string date and decimal conversions in this form's
        ' importers. For example, parsedate1's month/day/year output depends on it.
        Windows.Forms.Application.CurrentCulture = New System.Globalization.CultureInfo("en-US", True)

        Dim f12 As New qifall1
        f12.loadaccounts1(ComboBox1)
        Try
            ' With an empty account list, setting the index throws. The error is ignored here and
            ' handled by the count check below.
            ComboBox1.SelectedIndex = 0
        Catch ex As Exception
        End Try
        If ComboBox1.Items.Count < 1 Then
            MsgBox("Please add accounts", MsgBoxStyle.Information, "Information")
            Button2.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Needs a selected account. The branches below run in order: RadioButton1 takes the CSV path
    ''' from TextBox1. RadioButton2 chooses a spreadsheet parser by the bank1 value, then by the
    ''' icici1 or excel1 setting where those apply. If neither radio button is checked, nothing is
    ''' imported, but the steps after the branches still run.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox1.SelectedIndex < 0 Then
            MsgBox("Please select account", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ToolStripProgressBar1.Value = 37
        ToolStripStatusLabel1.Text = "Working"
        Me.Refresh()
        Me.Cursor = Cursors.WaitCursor

        Dim c1 As New TransactionManager
        c1.rules1 = Me.rules1
        Try

            If RadioButton1.Checked = True Then
                uploadcsvall(TextBox1.Text)
            Else
                If RadioButton2.Checked = True Then
                    If My.Settings.bank1 = "icici" Then
                        If My.Settings.icici1 = "text1" Then
                            c1.parseicici1(TextBox2.Text, ComboBox1.SelectedItem.ToString)
                            LoadGrid()
                        Else
                            importicici1()
                        End If
                    Else
                        If My.Settings.bank1 = "sbi" Then
                            importsbiall1()
                        Else
                            If My.Settings.bank1 = "citi" Then
                                c1.importciti1(TextBox2.Text, ComboBox1.SelectedItem.ToString)
                                LoadGrid()

                            Else
                                If My.Settings.excel1 = "mdac1" Then
                                    c1.appenda(TextBox2.Text, ComboBox1.SelectedItem.ToString)

                                Else
                                    importrulesall1()
                                End If
                                LoadGrid()
                            End If
                        End If
                    End If

                End If
            End If

            ' Runs after whichever import branch was taken, including the TransactionManager ones
            ' that skip this form's updateall.
            c1.updateall()

            ' transall1 is closed first, with any failure ignored, then shown again as a child of
            ' MDIParent1.
            Try
                transall1.Close()
            Catch ex As Exception
            End Try
            transall1.MdiParent = MDIParent1
            transall1.Show()


        Catch ex As Exception
            ' Any error that escapes an importer ends up here with one generic message. Rows
            ' inserted before the error stay in the table.
            MsgBox("Error reading file. All transactions may not be imported.", MsgBoxStyle.Information, "Information")
        End Try
        ' The status bar and cursor are reset whether or not the import succeeded.
        ToolStripProgressBar1.Value = 0
        ToolStripStatusLabel1.Text = "Done.."
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Try
            ' Re-applies the rules to existing transactions and refreshes the grid without
            ' importing anything.
            updateall()
            LoadGrid()
        Catch ex As Exception
            MsgBox("Error accessing database, please contact support")
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dlg1 As New OpenFileDialog
        With dlg1
            .Title = "Please select the excel file"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Filter = "excel files | *.xls"
        End With

        If dlg1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox2.Text = dlg1.FileName
        End If
        ' RadioButton2 is checked even when the dialog is cancelled, so Button2_Click will take
        ' the spreadsheet path.
        RadioButton2.Checked = True


    End Sub

    Private Sub upload1_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
    End Sub

    ''' <summary>
    ''' Button5 is hidden in upload1_Load, so this only refreshes the grid if it is shown elsewhere.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim c11 As New TransactionManager
        LoadGrid()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' ecv1 is closed first, with any failure ignored, then shown as a child of MDIParent1.
            ecv1.Close()
        Catch ex As Exception

        End Try
        ecv1.MdiParent = MDIParent1
        ecv1.Show()
    End Sub
End Class
