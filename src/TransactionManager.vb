' Imports bank statements from Excel workbooks and tab-separated text files into the tr1
' transaction table of a SQL Server Compact database. It also keeps the derived category,
' description and essentials1 columns of tr1 and tr11 in line with the payee lookup tables rules1,
' tax1 and essentials1. Each database method opens its own connection from the same settings
' string, so calls share no connection or transaction, and each statement stands on its own.
' Importers turn statement dates into Date values through parsedate1 (appenda excepted), and
' several of them number rows with a fitid that starts one above qifall1.getidcnt1. The remaining
' methods delete single rows, count rows, run SQL text supplied by the caller and bind query
' results to a grid.
Imports System.Data.SqlServerCe
Public Class TransactionManager
    ''' <summary>
    ''' Chooses the table getcount1 counts: only the exact text "csv1" selects tr1, and any other
    ''' value, including Nothing, selects rules1.
    ''' </summary>
    Public rules1 As String
    ''' <summary>
    ''' Recomputes the three lookup columns of tr1 and then of tr11, through update1. It wipes them
    ''' and reapplies every lookup row, so repeated calls give the same result for the same tables.
    ''' </summary>
    Sub updateall()
        'update category, description, essentials1 in tr1 table from rules1, tax1, essentials1 tables 
        'this subroutine runs after each file is imported
        'also when  rules1, tax1 or essentials1 data gridview is saved
        Dim sqlconnr1 As SqlCeConnection
        Dim sqlcmdr1 As SqlCeCommand
        Dim sqlconnup1 As SqlCeConnection
        Dim sqlcmdup1 As SqlCeCommand
        Dim sqlrdr1 As SqlCeDataReader

        ' The same obj1 instance is used twice: its updateall runs before tr1 is blanked, and its
        ' loadtrrules1 runs last, after update1 has refreshed tr11.
        Dim obj1 As New defaultcategories1
        obj1.updateall()
        'first create a connection and command object
        sqlconnr1 = New SqlCeConnection()
        sqlconnr1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconnr1.Open()
        sqlcmdr1 = New SqlCeCommand()
        sqlcmdr1.Connection = sqlconnr1

        'create connection objects for update
        sqlconnup1 = New SqlCeConnection()
        sqlconnup1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconnup1.Open()
        sqlcmdup1 = New SqlCeCommand()
        sqlcmdup1.Connection = sqlconnup1

        'blank category description and essentials1
        sqlcmdup1.CommandText = "update tr1 set category=''"
        sqlcmdup1.ExecuteNonQuery()
        sqlcmdup1.CommandText = "update tr1 set description=''"
        sqlcmdup1.ExecuteNonQuery()
        sqlcmdup1.CommandText = "update tr1 set essentials1=''"
        sqlcmdup1.ExecuteNonQuery()

        'update category

        sqlcmdr1.CommandText = "Select payee,category from rules1"
        sqlrdr1 = sqlcmdr1.ExecuteReader()
        ' Each rule row overwrites every tr1 row with that payee. If rules1 holds the same payee
        ' twice, for example "Shop" with "Food" and then with "Home", the row read last decides
        ' the category.
        While sqlrdr1.Read
            ' The command object is reused for every row. Without Clear, AddWithValue would add a
            ' second @category and @payee to the earlier ones.
            sqlcmdup1.Parameters.Clear()
            sqlcmdup1.CommandText = "update tr1 set category=@category where payee=@payee"
            ' Category and payee are not trimmed here, unlike the other lookups and update1. A
            ' rule payee with surrounding spaces matches only tr1 rows that have the same spaces.
            ' A rule row with a NULL column is skipped.
            If sqlrdr1.IsDBNull(0) OrElse sqlrdr1.IsDBNull(1) Then Continue While
            sqlcmdup1.Parameters.AddWithValue("@category", sqlrdr1.GetString(1))
            sqlcmdup1.Parameters.AddWithValue("@payee", sqlrdr1.GetString(0))
            sqlcmdup1.ExecuteNonQuery()
        End While
        sqlrdr1.Close()

        'update description
        sqlcmdr1.CommandText = "Select payee,tax from tax1"
        sqlrdr1 = sqlcmdr1.ExecuteReader()
        While sqlrdr1.Read
            sqlcmdup1.Parameters.Clear()
            sqlcmdup1.CommandText = "update tr1 set description=@description where payee=@payee"
            If sqlrdr1.IsDBNull(0) OrElse sqlrdr1.IsDBNull(1) Then Continue While
            ' Because only the lookup values are trimmed, a tax1 payee " Bank Fee " matches the
            ' tr1 payee "Bank Fee", but a tr1 payee that itself carries surrounding spaces is
            ' never matched.
            sqlcmdup1.Parameters.AddWithValue("@description", Trim(sqlrdr1.GetString(1)))
            sqlcmdup1.Parameters.AddWithValue("@payee", Trim(sqlrdr1.GetString(0)))
            sqlcmdup1.ExecuteNonQuery()
        End While
        sqlrdr1.Close()

        'update essentials1
        sqlcmdr1.CommandText = "Select payee,category from essentials1"
        sqlrdr1 = sqlcmdr1.ExecuteReader()
        While sqlrdr1.Read
            sqlcmdup1.Parameters.Clear()
            sqlcmdup1.CommandText = "update tr1 set essentials1=@essentials1 where payee=@payee"
            If sqlrdr1.IsDBNull(0) OrElse sqlrdr1.IsDBNull(1) Then Continue While
            sqlcmdup1.Parameters.AddWithValue("@essentials1", Trim(sqlrdr1.GetString(1)))
            sqlcmdup1.Parameters.AddWithValue("@payee", Trim(sqlrdr1.GetString(0)))
            sqlcmdup1.ExecuteNonQuery()
        End While

        ' Both connections are closed before update1 opens a fresh pair of its own.
        sqlrdr1.Close()
        sqlconnr1.Close()
        sqlconnup1.Close()

        update1()
        Call obj1.loadtrrules1()
    End Sub

    ''' <summary>
    ''' Runs the same blank-then-apply pass as updateall, but against tr11, and also trims the
    ''' category values taken from rules1.
    ''' </summary>
    Sub update1()
        'update category, description, essentials1 in tr11 table from rules1, tax1, essentials1 tables 
        Dim sqlconnr11 As SqlCeConnection
        Dim sqlcmdr11 As SqlCeCommand
        Dim sqlconnup11 As SqlCeConnection
        Dim sqlcmdup11 As SqlCeCommand
        Dim sqlrdr11 As SqlCeDataReader
        'first create a connection and command object
        sqlconnr11 = New SqlCeConnection()
        sqlconnr11.ConnectionString = My.Settings.Test11ConnectionString
        sqlconnr11.Open()
        sqlcmdr11 = New SqlCeCommand()
        sqlcmdr11.Connection = sqlconnr11

        'create connection objects for update
        sqlconnup11 = New SqlCeConnection()
        sqlconnup11.ConnectionString = My.Settings.Test11ConnectionString
        sqlconnup11.Open()
        sqlcmdup11 = New SqlCeCommand()
        sqlcmdup11.Connection = sqlconnup11

        'blank category description and essentials1
        sqlcmdup11.CommandText = "update tr11 set category=''"
        sqlcmdup11.ExecuteNonQuery()
        sqlcmdup11.CommandText = "update tr11 set description=''"
        sqlcmdup11.ExecuteNonQuery()
        sqlcmdup11.CommandText = "update tr11 set essentials1=''"
        sqlcmdup11.ExecuteNonQuery()

        'update category

        sqlcmdr11.CommandText = "Select payee,category from rules1"
        sqlrdr11 = sqlcmdr11.ExecuteReader()
        ' When a payee repeats in rules1, the rule read last wins, as in updateall.
        While sqlrdr11.Read
            sqlcmdup11.Parameters.Clear()
            sqlcmdup11.CommandText = "update tr11 set category=@category where payee=@payee"
            sqlcmdup11.Parameters.AddWithValue("@category", Trim(sqlrdr11.GetString(1)))
            sqlcmdup11.Parameters.AddWithValue("@payee", Trim(sqlrdr11.GetString(0)))
            sqlcmdup11.ExecuteNonQuery()
        End While
        sqlrdr11.Close()

        'update description
        sqlcmdr11.CommandText = "Select payee,tax from tax1"
        sqlrdr11 = sqlcmdr11.ExecuteReader()
        ' When tax1 lists a payee more than once, the description from the last row read is what
        ' remains.
        While sqlrdr11.Read
            sqlcmdup11.Parameters.Clear()
            sqlcmdup11.CommandText = "update tr11 set description=@description where payee=@payee"
            sqlcmdup11.Parameters.AddWithValue("@description", Trim(sqlrdr11.GetString(1)))
            sqlcmdup11.Parameters.AddWithValue("@payee", Trim(sqlrdr11.GetString(0)))
            sqlcmdup11.ExecuteNonQuery()
        End While
        sqlrdr11.Close()

        'update essentials1 
        'if transaction exists in essentials1 table, then transaction becomes essential1, whatever amount it may be

        sqlcmdr11.CommandText = "Select payee,category from essentials1"
        sqlrdr11 = sqlcmdr11.ExecuteReader()
        While sqlrdr11.Read
            sqlcmdup11.Parameters.Clear()
            sqlcmdup11.CommandText = "update tr11 set essentials1=@essentials1 where payee=@payee"
            sqlcmdup11.Parameters.AddWithValue("@essentials1", Trim(sqlrdr11.GetString(1)))
            sqlcmdup11.Parameters.AddWithValue("@payee", Trim(sqlrdr11.GetString(0)))
            sqlcmdup11.ExecuteNonQuery()
        End While

        sqlrdr11.Close()
        sqlconnr11.Close()
        sqlconnup11.Close()
    End Sub
    ''' <summary>
    ''' Swaps the first two slash-separated parts and hands the result to Convert.ToDateTime, which
    ''' reads it with the current culture. For example, "3/15/2012" becomes "15/3/2012" before
    ''' parsing.
    ''' </summary>
    Public Function parsedate1(ByVal str1 As String) As Date
        'parse dates from us format to uk format m/d/yyyy to d/m/yyyy

        Dim bankstr1() As String
        ' With fewer than two slashes, bankstr1(2) raises an IndexOutOfRangeException to the
        ' caller. Text after a space, such as a time in "3/15/2012 10:00", stays inside the third
        ' part and is parsed along with the year.
        bankstr1 = str1.Split("/")
        Return Convert.ToDateTime(bankstr1(1) & "/" & bankstr1(0) & "/" & bankstr1(2))
    End Function
    ''' <summary>
    ''' Reads Sheet1 of the workbook row by row and inserts one tr1 row for each line marked Cr or
    ''' Dr. It fills only payee, date, amount and credit1, leaving accounts1 and fitid unset.
    ''' </summary>
    Sub importicici1(ByVal strf1 As String)
        'import from icici bank excel file
        'imports data into tr1 table

        'strf1 is the user selected file to be imported

        Dim sqlconnicici1 As SqlCeConnection
        Dim sqlcmdici1 As SqlCeCommand


        sqlconnicici1 = New SqlCeConnection()
        sqlconnicici1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconnicici1.Open()
        sqlcmdici1 = New SqlCeCommand()
        sqlcmdici1.Connection = sqlconnicici1

        Dim connstr1 As String, sqlconn1 As OleDb.OleDbConnection, sqlcmd1 As OleDb.OleDbCommand, row1 As Integer
        ' HDR=YES makes the Jet provider treat the first sheet row as column names, so the reader
        ' returns data rows only.
        connstr1 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strf1 & ";Extended Properties=""Excel 8.0;HDR=YES;"""
        sqlconn1 = New OleDb.OleDbConnection()
        sqlconn1.ConnectionString = connstr1
        sqlconn1.Open()
        sqlcmd1 = New OleDb.OleDbCommand()
        sqlcmd1.CommandText = "Select * from [Sheet1$]"
        sqlcmd1.Connection = sqlconn1
        Dim rdr1 As OleDb.OleDbDataReader = sqlcmd1.ExecuteReader()
        Dim err1 As String = ""

        'imports 9 columns with header rows starting from "Transaction date"
        row1 = 1
        While rdr1.Read
            row1 = row1 + 1
            Try
                ' Column 6 holds the Cr/Dr marker and column 7 the value. Cr is tested first, so a
                ' marker containing both strings counts as a credit. A row containing neither is
                ' skipped without being reported.
                If rdr1.GetValue(6).ToString().Contains("Cr") Then
                    sqlcmdici1.Parameters.Clear()
                    sqlcmdici1.CommandText = "Insert into tr1 (payee,date,amount,credit1) values(@payee,@date,@amount,@credit1)"
                    sqlcmdici1.Parameters.AddWithValue("@payee", rdr1.GetValue(5).ToString)
                    sqlcmdici1.Parameters.AddWithValue("@date", CStr(parsedate1(Trim(rdr1.GetValue(2).ToString()))))
                    ' For a credit, amount is stored as "0" and the value goes to credit1. The Dr
                    ' branch below does the reverse.
                    sqlcmdici1.Parameters.AddWithValue("@amount", "0")
                    sqlcmdici1.Parameters.AddWithValue("@credit1", CStr(Convert.ToDecimal(Trim(rdr1.GetValue(7).ToString()))))
                    sqlcmdici1.ExecuteNonQuery()
                ElseIf rdr1.GetValue(6).ToString().Contains("Dr") Then
                    sqlcmdici1.Parameters.Clear()
                    sqlcmdici1.CommandText = "Insert into tr1 (payee,date,amount,credit1) values(@payee,@date,@amount,@credit1)"
                    sqlcmdici1.Parameters.AddWithValue("@payee", rdr1.GetValue(5).ToString)
                    sqlcmdici1.Parameters.AddWithValue("@date", CStr(parsedate1(Trim(rdr1.GetValue(2).ToString()))))
                    sqlcmdici1.Parameters.AddWithValue("@amount", CStr(Convert.ToDecimal(Trim(rdr1.GetValue(7).ToString()))))
                    sqlcmdici1.Parameters.AddWithValue("@credit1", "0")
                    sqlcmdici1.ExecuteNonQuery()
                End If

            Catch exc11 As System.Exception
                ' Any failure, whether a bad date, a bad number or a failed insert, skips only
                ' this row and adds its number to the list shown after the loop.
                err1 = err1 & row1.ToString & " "

            End Try
        End While

        If err1 <> "" Then
            MsgBox("error reading rows " & err1)
        End If
        rdr1.Close()
        sqlconn1.Close()
        sqlconnicici1.Close()

    End Sub
    ''' <summary>
    ''' Opens the workbook through Excel automation and finds the account line and the header row.
    ''' It inserts each statement row into tr1 with the chosen account and a running fitid, then
    ''' writes the last balance and date read into tbalances1.
    ''' </summary>
    Sub importciti1(ByVal strf1 As String, ByVal accounts1 As String)
        'import from citibank xls file
        'imports data into tr1 table

        'strf1 is the user selected xls file to be imported
        'accounts1 is selected in import form where user imports the file

        Dim accountid1 As String
        Dim sqlconnciti1 As SqlCeConnection
        Dim sqlcmdciti1 As SqlCeCommand

        Dim accountbal1 As Double
        Dim accountdt1 As Date

        'first create a connection and command object
        sqlconnciti1 = New SqlCeConnection()
        sqlconnciti1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconnciti1.Open()
        sqlcmdciti1 = New SqlCeCommand()
        sqlcmdciti1.Connection = sqlconnciti1

        accountid1 = ""

        ' Declared before the Try so that the Finally block can close the workbook and quit Excel
        ' even when the workbook fails to open.
        Dim xlapp As Object = Nothing
        Dim xlwb As Object = Nothing
        Dim xlws As Object = Nothing
        Try
        xlapp = CreateObject("Excel.Application")
        xlwb = xlapp.Workbooks.Open(strf1)
        xlws = xlwb.Worksheets(1)
        Dim m As Integer
        m = 1
        ' Only the first 111 rows of column 1 are searched. The first cell containing "Account" is
        ' stored as it stands, as the whole cell text. Empty cells throw on ToString and are
        ' passed over by the inner catch.
        For m = 1 To 111
            Try
                If xlws.cells(m, 1).value.ToString.Contains("Account") Then
                    accountid1 = xlws.cells(m, 1).value.ToString
                    Exit For
                End If
            Catch exc As System.Exception
            End Try
        Next


        Dim j As Integer
        Dim k1 As Integer
        ' The header row is the first row within 111 where column 1 is "Date" and column 2 is
        ' "Description". Data is taken from three rows below it, so header row 10 gives a first
        ' data row of 13.
        For j = 1 To 111
            If xlws.cells(j, 1).value = "Date" Then
                If xlws.cells(j, 2).value = "Description" Then
                    k1 = j + 3
                    Exit For
                End If
            End If
        Next


        Dim objf1 As New qifall1
        Dim idcnt1 As Integer
        ' Statement rows get consecutive fitids starting one above getidcnt1(); a getidcnt1 of
        ' 500, for example, gives the first row fitid 501.
        idcnt1 = objf1.getidcnt1() + 1
        Dim provider1 As System.Globalization.CultureInfo
        provider1 = New System.Globalization.CultureInfo("en-GB", True)


        Dim banktrx1u As String = xlws.cells(k1, 2).value
        Dim err1 As String = ""
        ' The last used row is the first used row plus the used row count minus one. A used range
        ' starting at row 2 with 40 rows ends at row 41.
        Dim lastrow1 As Integer = xlws.UsedRange.Row + xlws.UsedRange.Rows.Count - 1
        ' Rows are read until column 2 holds exactly "Total" or the last used row is passed.
        While banktrx1u <> "Total" AndAlso k1 <= lastrow1

            'idcnt1 variable increments with every loop and forms the fitid
            Try

                Try
                    If Trim(xlws.cells(k1, 3).value) = "" Then
                        xlws.cells(k1, 3).value = "0"
                    End If
                Catch ex As Exception
                    xlws.cells(k1, 3).value = "0"
                End Try
                Try
                    If Trim(xlws.cells(k1, 4).value) = "" Then
                        xlws.cells(k1, 4).value = "0"
                    End If
                Catch ex As Exception
                    xlws.cells(k1, 4).value = "0"
                End Try

                ' Column 1 is the date, column 2 the payee, column 3 the amount and column 4
                ' credit1. A conversion error here jumps to the outer catch, which records the row
                ' number k1 and skips raising idcnt1.
                sqlcmdciti1.Parameters.Clear()
                sqlcmdciti1.CommandText = "Insert into tr1 (date, payee,amount, credit1,accounts1,fitid) values(@date,@payee,@amount,@credit1,@accounts1,@fitid)"
                sqlcmdciti1.Parameters.AddWithValue("@date", CStr(parsedate1(Trim(xlws.cells(k1, 1).value.ToString))))
                sqlcmdciti1.Parameters.AddWithValue("@payee", xlws.cells(k1, 2).value.ToString)
                sqlcmdciti1.Parameters.AddWithValue("@amount", CStr(Convert.ToDouble(Trim(xlws.cells(k1, 3).value.ToString))))
                sqlcmdciti1.Parameters.AddWithValue("@credit1", CStr(Convert.ToDouble(Trim(xlws.cells(k1, 4).value.ToString))))
                sqlcmdciti1.Parameters.AddWithValue("@accounts1", accounts1)
                sqlcmdciti1.Parameters.AddWithValue("@fitid", idcnt1.ToString)
                ' A failed insert only shows the command text, and idcnt1 still advances, so the
                ' next row gets the next fitid.
                Try
                    sqlcmdciti1.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(sqlcmdciti1.CommandText)
                End Try
                idcnt1 = idcnt1 + 1
            Catch exc1 As System.Exception
                err1 = err1 & k1.ToString & " "
            End Try

            ' These run for every row, including rows whose insert failed. Each successful parse
            ' overwrites the previous one, so after the loop accountdt1 and accountbal1 hold the
            ' date and the column 5 balance of the last row that could be read.
            Try
                accountdt1 = parsedate1(Trim(xlws.cells(k1, 1).value.ToString))
            Catch ex As Exception
            End Try

            Try
                accountbal1 = Convert.ToDouble(xlws.cells(k1, 5).value.ToString)
            Catch ex As Exception

            End Try


            k1 = k1 + 1
            banktrx1u = xlws.cells(k1, 2).value


        End While

        If err1 <> "" Then
            MsgBox("error reading rows " & err1)
        End If

        Try
            sqlcmdciti1.Parameters.Clear()
            ' Only an existing tbalances1 row whose name1 equals the chosen account is updated. If
            ' none matches, nothing changes and no error is raised. A failure here is shown in a message.
            sqlcmdciti1.CommandText = "Update tbalances1 set balance=@balance, date1=@date1, acctid=@acctid where name1=@name1"
            ' If no row ever supplied a balance or date, the default values of accountbal1 (0) and
            ' accountdt1 are what get written.
            sqlcmdciti1.Parameters.AddWithValue("@balance", CStr(Convert.ToDecimal(accountbal1)))
            sqlcmdciti1.Parameters.AddWithValue("@date1", CStr(accountdt1))
            sqlcmdciti1.Parameters.AddWithValue("@acctid", accountid1)
            sqlcmdciti1.Parameters.AddWithValue("@name1", accounts1)
            sqlcmdciti1.ExecuteNonQuery()
        Catch exc1 As System.Exception
            MsgBox("error saving balance " & exc1.Message)
        End Try

        Finally
        ' Close(False) discards the "0" values written into blank cells, and quit ends the Excel
        ' instance. The database connection is closed here on both normal and failing paths.
        xlws = Nothing
        If xlwb IsNot Nothing Then xlwb.Close(False)
        xlwb = Nothing
        If xlapp IsNot Nothing Then xlapp.quit()
        sqlconnciti1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Reads the tab-separated statement line by line and passes each data row to insertdata, with
    ''' fitids counting up from one above getidcnt1(). A parse failure on any row ends the import
    ''' with that exception, and rows already inserted stay in tr1.
    ''' </summary>
    Public Sub parseicici1(ByVal f1 As String, ByVal acct1 As String)
        'parse data for icici account from a tab separated file
        'acct1 is user selected account corresponding to the file

        Dim obj2 As New qifall1
        Dim textfile1 As System.IO.StreamReader
        Dim idcnt1 As Integer
        idcnt1 = 0
        idcnt1 = obj2.getidcnt1()

        textfile1 = My.Computer.FileSystem.OpenTextFileReader(f1)
        Try

        Dim txtlog1 As Integer

        txtlog1 = idcnt1 + 1

        Dim skip1 As Boolean = False
        Dim skipcnt1 As Integer = 1
        Dim filter1 As String

        Dim str1 As String()
        filter1 = ""
        ' Lines before the first one containing "No" are ignored. That line raises skipcnt1 to 2,
        ' the next to 3, and the one after to 4, so data starts two lines below the header line.
        While (textfile1.Peek() <> -1)

            Dim c As String = textfile1.ReadLine()

            If c.Contains("No") Then
                skip1 = True
            End If
            If skip1 Then
                skipcnt1 = skipcnt1 + 1
            End If
            If skipcnt1 > 3 Then
                str1 = c.Split(vbTab)

                ' A line with fewer than two tab fields, such as the blank line after the rows, ends
                ' the whole import. A line with two to seven fields is skipped.
                If str1.Length < 2 Then
                    GoTo line1
                End If
                If str1.Length < 8 Then
                    Continue While
                End If

                filter1 = filter1 & Trim(str1(2)) & "," & Trim(str1(5)) & "," & Trim(str1(6)) & "," & Trim(str1(7)) & vbCrLf
                ' Field 2 is the date, 5 the payee, 6 the Cr/Dr marker and 7 the value. Each is
                ' trimmed before use, and CDec parses the value with the current culture.
                insertdata(parsedate1(Trim(str1(2))), Trim(str1(5)), Trim(str1(6)), CDec(Trim(str1(7))), txtlog1, acct1)
                ' txtlog1 rises once per call to insertdata, even when that call's insert fails
                ' and shows a message.
                txtlog1 = txtlog1 + 1
            End If
        End While

' Reached either by the GoTo on a short line or by falling out of the loop at end of file. In both
' cases the Finally block closes the reader.
line1:

        Finally
            textfile1.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Inserts a single tr1 row with account acct1 and fitid k. Each call opens and closes its own
    ''' connection, so parseicici1 pays one connection per line.
    ''' </summary>
    Sub insertdata(ByVal date1 As Date, ByVal payee1 As String, ByVal type1 As String, ByVal credit1 As Decimal, ByVal k As Integer, ByVal acct1 As String)
        'insert data in transaction tr1 table
        Dim id1 As Integer = 0

        Dim sqlconn1 As New SqlCeConnection
        Dim sqlcmd1 As SqlCeCommand
        Dim sqlrdr1 As SqlCeDataReader

        Dim cred1, dr1 As Decimal

        Using sqlconn1
            'open connections
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            sqlcmd1 = New SqlCeCommand()
            sqlcmd1.Connection = sqlconn1

            'credit or debit
            If type1 = "Dr" Then
                cred1 = credit1
                dr1 = 0
            Else
                cred1 = 0
                dr1 = credit1
            End If

            'get new id number
            sqlcmd1.CommandText = "Select count(*) from tr1"
            ' The fitid is k, counted up by parseicici1 from one past the highest tr1 id, so it is
            ' not in use yet; the row count read here is not used for it.
            sqlrdr1 = sqlcmd1.ExecuteReader()
            While sqlrdr1.Read()
                id1 = sqlrdr1.GetInt32(0)
            End While
            sqlrdr1.Close()

            ' The command is created new for each call, so its parameter list starts empty and
            ' needs no Clear.
            Try
                sqlcmd1.CommandText = "Insert into tr1 (payee,date,amount,credit1,accounts1,fitid) values(@payee,@date,@amount,@credit1,@accounts1,@fitid)"
                sqlcmd1.Parameters.AddWithValue("@payee", payee1)
                sqlcmd1.Parameters.AddWithValue("@date", CStr(date1))
                sqlcmd1.Parameters.AddWithValue("@amount", CStr(cred1))
                sqlcmd1.Parameters.AddWithValue("@credit1", CStr(dr1))
                sqlcmd1.Parameters.AddWithValue("@accounts1", acct1)
                sqlcmd1.Parameters.AddWithValue("@fitid", k.ToString)
                Try
                    ' A failed insert is reported in a message naming the payee and date.
                    sqlcmd1.ExecuteNonQuery()
                    id1 = id1 + 1
                Catch exp3 As Exception
                    MsgBox("error inserting " & payee1 & " " & CStr(date1) & vbCrLf & exp3.Message)
                End Try
            Catch exp1 As Exception
            End Try


            sqlconn1.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Removes the tr1 row with this id. When no row has that id, the statement affects nothing and
    ''' raises no error.
    ''' </summary>
    Sub deletecol(ByVal id As Integer)
        'delete user selected transaction from tr1 table
        Using sqlconn1 As New SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = "delete from tr1 where id=" & id
            sqlcmd1.ExecuteNonQuery()
            sqlconn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Deletes from the table named tax every row whose taxp1 equals the argument exactly; nothing
    ''' is extracted from the value here.
    ''' </summary>
    Sub deletetax1(ByVal taxp1 As String)
        'delete from tax table
        'taxp1 is the description/tax column from which tax key is extracted
        Using sqlconn1 As New SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = "delete from tax where taxp1=@taxp1"
            sqlcmd1.Parameters.AddWithValue("@taxp1", taxp1)
            sqlcmd1.ExecuteNonQuery()
            sqlconn1.Close()
        End Using
    End Sub

    ''' <summary>
    ''' A row is removed only when name, relationship and birth date all match. The date is sent as
    ''' CStr text in the current culture, so it matches only rows stored in that same form.
    ''' </summary>
    Sub deletefam1(ByVal name As String, ByVal relationship As String, ByVal bdate1 As Date)
        Using sqlconn1 As New SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = "delete from tblfam1 where name=@name and relationship=@relationship and bdate1=@bdate1"
            sqlcmd1.Parameters.AddWithValue("@name", name)
            sqlcmd1.Parameters.AddWithValue("@relationship", relationship)
            sqlcmd1.Parameters.AddWithValue("@bdate1", CStr(bdate1))
            sqlcmd1.ExecuteNonQuery()
            sqlconn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Deletes every category1 row whose category equals the argument, so duplicates of that
    ''' category go together.
    ''' </summary>
    Sub deletecategory1(ByVal category1 As String)
        'delete from category1 table
        'category1 is the category to be deleted
        Using sqlconn1 As New SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = "delete from category1 where category=@category"
            sqlcmd1.Parameters.AddWithValue("@category", category1)
            sqlcmd1.ExecuteNonQuery()
            sqlconn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Removes the tr11 row with this id. A missing id affects nothing.
    ''' </summary>
    Sub deletecol1(ByVal id As Integer)
        'delete transaction from tr11 table
        'id is the transaction id to be deleted
        Using sqlconn1 As New SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = "delete from tr11 where id=" & id
            sqlcmd1.ExecuteNonQuery()
            sqlconn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Both category and payee must match, so other essentials1 rows for the same payee remain.
    ''' </summary>
    Sub deletecol11(ByVal str1 As String, ByVal str2 As String)
        'delete a category and payee pair from essentials1 table
        'str1 is the category, str2 is the payee
        Using sqlconn1 As New SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = "delete from essentials1 where category=@category and payee=@payee"
            sqlcmd1.Parameters.AddWithValue("@category", str1)
            sqlcmd1.Parameters.AddWithValue("@payee", str2)
            sqlcmd1.ExecuteNonQuery()
            sqlconn1.Close()
        End Using
    End Sub


    ''' <summary>
    ''' Returns the row count of tr1 or rules1 depending on the rules1 field. count(*) always yields
    ''' one row, so the loop runs once.
    ''' </summary>
    Public Function getcount1() As Integer
        'get count of rows from tr1 table when rules1 is "csv1", otherwise from rules1 table

        Dim sqlconn1 As New SqlCeConnection
        Dim sqlcmd1 As SqlCeCommand
        Dim sqlrdr1 As SqlCeDataReader
        Dim cnt1 As Integer
        Using sqlconn1
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            sqlcmd1 = New SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            If rules1 = "csv1" Then
                sqlcmd1.CommandText = "Select count(*) from tr1"
            Else
                sqlcmd1.CommandText = "Select count(*) from rules1"
            End If
            sqlrdr1 = sqlcmd1.ExecuteReader()
            While sqlrdr1.Read()
                cnt1 = sqlrdr1.GetInt32(0)
            End While
            sqlrdr1.Close()
            sqlconn1.Close()
        End Using
        Return cnt1

    End Function

    ''' <summary>
    ''' Inserts Sheet1 rows into tr1 from fixed columns: 0 the date, passed through parsedate1, 1
    ''' the payee, 2 the amount and 3 credit1. A row that fails is skipped and its sheet number
    ''' added to err1.
    ''' </summary>
    Sub appendaciti(ByVal strf1 As String)

        Dim connstr1 As String, sqlconn1 As OleDb.OleDbConnection, sqlcmd1 As OleDb.OleDbCommand, row1 As Integer
        Dim sqlconnaciti1 As SqlCeConnection
        Dim sqlcmdaciti1 As SqlCeCommand

        sqlconnaciti1 = New SqlCeConnection()
        sqlconnaciti1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconnaciti1.Open()
        sqlcmdaciti1 = New SqlCeCommand()
        sqlcmdaciti1.Connection = sqlconnaciti1

        connstr1 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strf1 & ";Extended Properties=""Excel 8.0;HDR=YES;"""
        sqlconn1 = New OleDb.OleDbConnection()
        sqlconn1.ConnectionString = connstr1
        sqlconn1.Open()
        sqlcmd1 = New OleDb.OleDbCommand()
        sqlcmd1.CommandText = "Select * from [Sheet1$]"
        sqlcmd1.Connection = sqlconn1
        Dim rdr1 As OleDb.OleDbDataReader = sqlcmd1.ExecuteReader()
        Dim err1 As String = ""
        row1 = 1
        While rdr1.Read

            row1 = row1 + 1
            Try
                sqlcmdaciti1.Parameters.Clear()
                ' Only four columns are filled here, so accounts1 and fitid are left unset on
                ' these rows.
                sqlcmdaciti1.CommandText = "Insert into tr1 (payee,date,amount,credit1) values(@payee,@date,@amount,@credit1)"
                sqlcmdaciti1.Parameters.AddWithValue("@payee", rdr1.GetValue(1).ToString)
                sqlcmdaciti1.Parameters.AddWithValue("@date", CStr(parsedate1(Trim(rdr1.GetValue(0).ToString()))))
                sqlcmdaciti1.Parameters.AddWithValue("@amount", CStr(Convert.ToDecimal(Trim(rdr1.GetValue(2).ToString()))))
                sqlcmdaciti1.Parameters.AddWithValue("@credit1", CStr(Convert.ToDecimal(Trim(rdr1.GetValue(3).ToString()))))
                sqlcmdaciti1.ExecuteNonQuery()

            Catch exc11 As System.Exception
                err1 = err1 & row1.ToString & " "

            End Try

        End While

        rdr1.Close()

        sqlconn1.Close()
        sqlconnaciti1.Close()
    End Sub
    ''' <summary>
    ''' Inserts Sheet1 rows into tr1 with the chosen account and running fitids. Columns are read in
    ''' the same order as appendaciti, but the date is parsed directly with the current culture
    ''' rather than swapped by parsedate1.
    ''' </summary>
    Sub appenda(ByVal strf1 As String, ByVal accounts1 As String)

        Dim connstr1 As String, sqlconn1 As OleDb.OleDbConnection, sqlcmd1 As OleDb.OleDbCommand, idcnt1 As Double, row1 As Integer

        Dim sqlconnbanka1 As SqlCeConnection
        Dim sqlcmdbanka1 As SqlCeCommand

        sqlconnbanka1 = New SqlCeConnection()
        sqlconnbanka1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconnbanka1.Open()
        sqlcmdbanka1 = New SqlCeCommand()
        sqlcmdbanka1.Connection = sqlconnbanka1

        Dim obj2 As New qifall1
        ' fitid starts one above getidcnt1(), as in every importer. Here it advances only after a
        ' successful insert.
        idcnt1 = obj2.getidcnt1() + 1

        connstr1 = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strf1 & ";Extended Properties=""Excel 8.0;HDR=YES;"""
        sqlconn1 = New OleDb.OleDbConnection()
        sqlconn1.ConnectionString = connstr1
        sqlconn1.Open()
        sqlcmd1 = New OleDb.OleDbCommand()
        sqlcmd1.CommandText = "Select * from [Sheet1$]"
        sqlcmd1.Connection = sqlconn1
        Dim rdr1 As OleDb.OleDbDataReader = sqlcmd1.ExecuteReader()
        Dim err1 As String = ""
        row1 = 1
        While rdr1.Read

            row1 = row1 + 1
            Try
                sqlcmdbanka1.Parameters.Clear()
                sqlcmdbanka1.CommandText = "Insert into tr1 (payee,date,amount,credit1,accounts1,fitid) values(@payee,@date,@amount,@credit1,@accounts1,@fitid)"
                sqlcmdbanka1.Parameters.AddWithValue("@payee", rdr1.GetValue(1).ToString)
                sqlcmdbanka1.Parameters.AddWithValue("@date", CStr(Convert.ToDateTime(Trim(rdr1.GetValue(0).ToString()))))
                sqlcmdbanka1.Parameters.AddWithValue("@amount", CStr(Convert.ToDecimal(Trim(rdr1.GetValue(2).ToString()))))
                sqlcmdbanka1.Parameters.AddWithValue("@credit1", CStr(Convert.ToDecimal(Trim(rdr1.GetValue(3).ToString()))))
                sqlcmdbanka1.Parameters.AddWithValue("@accounts1", accounts1)
                ' idcnt1 is a Double, but whole values print without a decimal part, so 501 is
                ' sent as "501".
                sqlcmdbanka1.Parameters.AddWithValue("@fitid", idcnt1.ToString)
                sqlcmdbanka1.ExecuteNonQuery()
                idcnt1 = idcnt1 + 1

            Catch exc11 As System.Exception
                err1 = err1 & row1.ToString & " "

            End Try

        End While

        rdr1.Close()

        If err1 <> "" Then
            MsgBox("error reading rows " & err1)
        End If
        sqlconn1.Close()
        sqlconnbanka1.Close()
    End Sub

    ''' <summary>
    ''' Runs the query through a data adapter, which opens and closes its own connection during
    ''' Fill. It binds the result to the grid, makes every column fill the width, and wraps and
    ''' resizes every row so long text stays visible.
    ''' </summary>
    Sub LoadDataGridView(ByVal datagridview1 As System.Windows.Forms.DataGridView, ByVal str1 As String)

        'LoadDataGridView loads the result of a query to the data grid view
        'Each caller passes the sql query for the correct table

        Dim sqlstr1 As String
        Dim datagridadapter1 As SqlCeDataAdapter
        Dim ds As DataSet
        Dim connstr1 As String = My.Settings.Test11ConnectionString

        sqlstr1 = str1
        datagridadapter1 = New SqlCeDataAdapter(sqlstr1, connstr1)
        ds = New DataSet
        'data grid view 
        Try
            ' The table name ViewSortedRs is only the DataSet key used on the next line to bind
            ' the grid.
            datagridadapter1.Fill(ds, "ViewSortedRs")
            datagridview1.DataSource = ds.Tables("ViewSortedRs")

            For i = 0 To datagridview1.Columns.Count - 1
                datagridview1.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Next

            ' Wrapping is set per cell and each row is resized after its cells, so the row height
            ' follows the tallest wrapped cell.
            For r = 0 To datagridview1.Rows.Count - 1
                For col = 0 To datagridview1.Columns.Count - 1
                    datagridview1.Rows(r).Cells(col).Style.WrapMode = DataGridViewTriState.True
                Next
                datagridview1.AutoResizeRow(r)
            Next

        Catch exp As System.Exception
            ' On any failure the user sees the message and the query text is appended to a log
            ' file on disk, leaving the grid's previous data source in place.
            MsgBox("error while trying to load " & vbCrLf & exp.Message.ToString, MsgBoxStyle.Information, "My Money Manager Information")
            My.Computer.FileSystem.WriteAllText("C:\kahan\errorall1.txt", str1, True)
        End Try

    End Sub
    ''' <summary>
    ''' Executes str1 as given on a fresh connection. Any SQL error passes to the caller, which is
    ''' how updaterulesall1 can skip a single bad insert.
    ''' </summary>
    Sub insertdata1(ByVal str1 As String)
        'run the sql statement sent by the calling subroutine
        Using sqlconn1 As New SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = str1
            sqlcmd1.ExecuteNonQuery()
            sqlconn1.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Rebuilds rules1 from scratch from every distinct payee and category pair currently in tr1.
    ''' </summary>
    Sub updaterulesall1()
        'Creates rules from entire dataset

        Dim sqlconn1 As New SqlCeConnection
        Dim sqlcmd1 As SqlCeCommand
        sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconn1.Open()
        sqlcmd1 = New SqlCeCommand()
        sqlcmd1.Connection = sqlconn1

        ' Every existing rule is removed first, so rules that do not come from tr1 are lost.
        sqlcmd1.CommandText = "Delete from rules1"
        sqlcmd1.ExecuteNonQuery()

        sqlcmd1.CommandText = "select distinct payee, category from tr1"
        Dim sqlrdr1 As SqlCeDataReader = sqlcmd1.ExecuteReader()
        While sqlrdr1.Read
            Dim str1 As String
            ' Single quotes are doubled so the text stays a valid SQL literal, turning O'Brien
            ' into 'O''Brien'. A NULL column becomes an empty string through ToString. Each insert
            ' opens its own connection while this reader keeps sqlconn1 busy.
            str1 = "Insert into rules1(payee,category) values('" & Replace(sqlrdr1.GetValue(0).ToString, "'", "''") & "','" & Replace(sqlrdr1.GetValue(1).ToString, "'", "''") & "')"
            Try
                ' A failed insert is ignored, so the other pairs are still written.
                insertdata1(str1)
            Catch exp1 As Exception
            End Try

        End While

        sqlrdr1.Close()
        sqlconn1.Close()
    End Sub
    ''' <summary>
    ''' Returns the number of rows in tbalances1, so 0 means no account has been set up yet.
    ''' </summary>
    Function checkaccounts() As Integer
        'check if the user has added accounts in setup
        Dim sqlcmd1 As SqlCeCommand
        Dim sqlconn1 As New SqlCeConnection
        Dim sqlrdr1 As SqlCeDataReader
        sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconn1.Open()
        sqlcmd1 = New SqlCeCommand()
        sqlcmd1.Connection = sqlconn1
        sqlcmd1.CommandText = "Select count(*) from tbalances1"
        Dim cnt1 As Integer
        cnt1 = 0
        sqlrdr1 = sqlcmd1.ExecuteReader()
        While sqlrdr1.Read()
            cnt1 = Convert.ToInt32(sqlrdr1.GetValue(0))
        End While
        sqlrdr1.Close()
        sqlconn1.Close()
        Return cnt1
    End Function
End Class
