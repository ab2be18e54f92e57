' Copies each profile's data from the database behind Test11ConnectionString into the one behind
' Test12ConnectionString, one table at a time, and stamps every copied row with the current
' My.Settings.profile. Each loader opens a reader on the source and first clears the target's rows
' for that profile through insertdata. It often rewrites NULLs in the source table to '' or 0 so
' that the per-row conversions succeed. It then builds one literal INSERT per source row, with
' values shaped by SqlText and SqlValue, and hands each one to insertdata. Several loaders end by
' calling the next, so loadrules1 and ReloadTaxRecords each start a chain covering several tables,
' while checkfitid1 works only on the source through insertdata1.
Imports System.Data.SqlServerCe
Public Class savep1
    ''' <summary>
    ''' Escapes a value for use inside a single-quoted SQL literal by doubling every apostrophe, so
    ''' O'Neil becomes O''Neil and Nothing becomes an empty string. It does not add the surrounding
    ''' quotes; callers concatenate those themselves.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return If(value, String.Empty).Replace("'", "''")
    End Function
    ''' <summary>
    ''' Writes a date or number for a SQL literal in one form whatever the culture: dates as
    ''' 2014-01-05T00:00:00, numbers with a point. Example: 12,5 in a comma-decimal culture gives 12.5.
    ''' </summary>
    Friend Shared Function SqlValue(ByVal value As IFormattable) As String
        ' Passing Nothing as the format for non-dates makes ToString use the type's general
        ' format, so only the invariant culture decides the decimal separator.
        Return value.ToString(If(TypeOf value Is Date, "s", Nothing), Globalization.CultureInfo.InvariantCulture)
    End Function
    ''' <summary>
    ''' Fills fitid in the source tr1 with each row's own id as text wherever fitid is NULL, so an
    ''' id of 42 gives fitid '42'. Each update string is shown in a message box before it runs. It
    ''' runs through insertdata1 on a second connection while reader2 is still open on cn1.
    ''' </summary>
    Public Sub checkfitid1()
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()

            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "Select id from tr1 where fitid is NULL"
            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            Dim str As String
            While reader2.Read
                ' Convert.ToInt32 on the same id column keeps the WHERE value numeric, while the
                ' SET side is written as quoted text.
                str = "Update tr1 set fitid='" & reader2.GetValue(0).ToString & "' where id=" & Convert.ToInt32(reader2.GetValue(0))
                MsgBox(str)
                insertdata1(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Executes one statement against the source database (Test11ConnectionString) on a fresh
    ''' connection. Unlike insertdata, it catches no exceptions, so a failing statement propagates
    ''' to the caller.
    ''' </summary>
    Public Sub insertdata1(ByVal str1 As String)
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim cmd1 As SqlCeCommand = New SqlCeCommand

            cmd1.Connection = cn1
            cmd1.CommandText = str1
            cmd1.ExecuteNonQuery()
            cn1.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Replaces the current profile's rows in the target tr1 with every row of the source tr1,
    ''' whatever the source row's own profile column holds. The delete goes to the target through
    ''' insertdata. The UPDATEs that follow change the source table itself, turning NULL text
    ''' columns into '' and NULL numbers into 0, and those values stay in the source afterwards.
    ''' </summary>
    Public Sub loadtr1(ByVal login1 As String)
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            ' The profile setting is escaped here and again for each inserted row, so the delete
            ' and the inserts match on the same stored value.
            Dim samplestr As String = "Delete from tr1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1

            cmd1.CommandText = "UPDATE tr1 SET description = '' WHERE (description Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr1 SET category = '' WHERE (category Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr1 SET links = '' WHERE (links Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr1 SET description = '' WHERE (description Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr1 SET essentials1 = '' WHERE (essentials1 Is NULL)"
            cmd1.ExecuteNonQuery()
            ' Zeroing amount matters because column 4 is converted through its string form. A NULL
            ' would give DBNull's empty string, and Convert.ToDecimal throws on an empty string.
            cmd1.CommandText = "UPDATE tr1 SET amount = 0 WHERE (amount Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr1 SET credit1 = 0 WHERE (credit1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr1 SET date1 = '' WHERE (date1 Is NULL)"
            cmd1.ExecuteNonQuery()

            cmd1.CommandText = "UPDATE tr1 SET fitid = '' WHERE (fitid Is NULL)"

            cmd1.CommandText = "select payee, date, description,category,amount,credit1 from tr1"
            cmd1.CommandText = "select payee, date, description,category,amount,credit1,essentials1 from tr1"
            cmd1.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links from tr1"
            cmd1.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1 from tr1"
            ' Only this last assignment is in force when ExecuteReader runs. Its eleven columns
            ' are read below by ordinal 0 to 10, so adding or reordering columns here means
            ' changing every GetValue index in the insert.
            cmd1.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1,date1,fitid from tr1"

            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader

            ' The insert's column order differs from the reader's. Profile is placed seventh,
            ' between credit1 and essentials1, and takes the setting rather than a source value;
            ' the source columns resume at ordinal 6.
            While reader2.Read
                Dim str As String
                ' Dates and decimals are written in one form whatever the culture (SqlValue).
                ' Convert.ToDateTime rejects DBNull, so date and date1 must be set on every source
                ' row.
                str = "insert into tr1(payee,date,description,category,amount,credit1,profile,essentials1,links,accounts1,date1,fitid) values('" & SqlText(reader2.GetValue(0).ToString) & "','" & SqlValue(Convert.ToDateTime(reader2.GetValue(1))) & "','" & SqlText(reader2.GetValue(2).ToString) & "','" & SqlText(reader2.GetValue(3).ToString) & "','" & SqlValue(Convert.ToDecimal(reader2.GetValue(4).ToString)) & "','" & SqlValue(Convert.ToDecimal(reader2.GetValue(5))) & "','" & SqlText(My.Settings.profile) & "','" & SqlText(reader2.GetValue(6).ToString) & "','" & SqlText(reader2.GetValue(7).ToString) & "','" & SqlText(reader2.GetValue(8).ToString) & "','" & SqlValue(Convert.ToDateTime(reader2.GetValue(9))) & "','" & SqlText(reader2.GetValue(10).ToString) & "')"
                ' Each insert opens its own connection in insertdata. A failing row shows its
                ' statement and error in a message box, and the loop carries on with the next row,
                ' so the target can end up with only part of the source.
                insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Performs the same copy as loadtr1 for tr11, keyed on profiles1 rather than profile. The
    ''' source column link is read at ordinal 7 and written to the target column links. No NULL
    ''' rewrite covers payee or date: payee passes through GetValue.ToString, which turns a NULL
    ''' into an empty string, but a NULL date makes Convert.ToDateTime throw.
    ''' </summary>
    Public Sub loadtr11(ByVal login1 As String)
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from tr11 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1

            cmd1.CommandText = "UPDATE tr11 SET description = '' WHERE (description Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr11 SET category = '' WHERE (category Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr11 SET link = '' WHERE (link Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr11 SET description = '' WHERE (description Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr11 SET essentials1 = '' WHERE (essentials1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr11 SET amount = 0 WHERE (amount Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tr11 SET credit1 = 0 WHERE (credit1 Is NULL)"
            cmd1.ExecuteNonQuery()


            cmd1.CommandText = "select payee, date, description,category,amount,credit1 from tr11"
            cmd1.CommandText = "select payee, date, description,category,amount,credit1,essentials1 from tr11"
            ' Only this last assignment is executed; its eight columns map to ordinals 0 to 7 in
            ' the insert below.
            cmd1.CommandText = "select payee, date, description,category,amount,credit1,essentials1,link from tr11"


            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader

            While reader2.Read
                Dim str As String
                str = "insert into tr11(payee,date,description,category,amount,credit1,profiles1,essentials1,links) values('" & SqlText(reader2.GetValue(0).ToString) & "','" & SqlValue(Convert.ToDateTime(reader2.GetValue(1))) & "','" & SqlText(reader2.GetValue(2).ToString) & "','" & SqlText(reader2.GetValue(3).ToString) & "','" & SqlValue(Convert.ToDecimal(reader2.GetValue(4).ToString)) & "','" & SqlValue(Convert.ToDecimal(reader2.GetValue(5))) & "','" & SqlText(My.Settings.profile) & "','" & SqlText(reader2.GetValue(6).ToString) & "','" & SqlText(reader2.GetValue(7).ToString) & "')"
                insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Copies category1 rows. Budget NULLs are zeroed first because the budget is parsed from its
    ''' string form. Category is read with GetString, which throws on a NULL, so source categories
    ''' must be non-NULL.
    ''' </summary>
    Public Sub loadcategory1(ByVal login1 As String)
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from category1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "UPDATE category1 SET budget = 0 WHERE (budget Is NULL)"
            cmd1.ExecuteNonQuery()

            cmd1.CommandText = "select category,budget from category1"

            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            While reader2.Read
                Dim str As String
                ' A stored budget of 12.5 is turned to text in the current culture, parsed back by
                ' Convert.ToDecimal in that same culture, and then written by SqlValue as '12.5'
                ' in any culture.
                str = "insert into category1 (category,budget,profile) values('" & SqlText(reader2.GetString(0)) & "','" & SqlValue(Convert.ToDecimal(reader2.GetValue(1).ToString)) & "','" & SqlText(My.Settings.profile) & "')"

                insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Copies rules1 payee and category pairs with no NULL rewrite, so both columns must be
    ''' non-NULL for GetString. After the Using block has closed cn1, it continues with
    ''' loadessentials1, so one call to loadrules1 also refreshes essentials1.
    ''' </summary>
    Public Sub loadrules1(ByVal login1 As String)
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from rules1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "select payee,category from rules1"
            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            While reader2.Read
                Dim str As String
                str = "insert into rules1 (payee, category,profile) values('" & SqlText(reader2.GetString(0)) & "','" & SqlText(reader2.GetString(1)) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
        loadessentials1()
    End Sub
    ''' <summary>
    ''' Follows the same pattern as loadrules1 for essentials1, reading payee and category with
    ''' GetString, and calls nothing further.
    ''' </summary>
    Public Sub loadessentials1()
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from essentials1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "select payee,category from essentials1"
            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            While reader2.Read
                Dim str As String
                str = "insert into essentials1 (payee, category,profile) values('" & SqlText(reader2.GetString(0)) & "','" & SqlText(reader2.GetString(1)) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Copies the tax table. short1 NULLs become '' first so that GetString(1) can read them; taxp1
    ''' gets no such rewrite and must be non-NULL.
    ''' </summary>
    Public Sub loadtax1(ByVal login1 As String)
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from tax where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "UPDATE tax SET short1 = '' WHERE (short1 Is NULL)"
            cmd1.ExecuteNonQuery()

            cmd1.CommandText = "select taxp1,short1 from tax"

            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            While reader2.Read
                Dim str As String
                str = "insert into tax (taxp1,short1,profile) values('" & SqlText(reader2.GetString(0)) & "','" & SqlText(reader2.GetString(1)) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Copies tax1, then runs loadbalance, loadfam1, loadfriends1 and loadfriendstr1 in that order.
    ''' Through their own calls, loadfam1 adds securities1 and loadfriendstr1 adds tblassets1 and
    ''' tblassetstr1, so one call refreshes nine tables for the profile. insertdata swallows
    ''' statement errors, but a conversion exception inside any loader propagates and stops the
    ''' loaders after it.
    ''' </summary>
    Public Sub ReloadTaxRecords(ByVal login1 As String)
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from tax1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            ' Both columns are read with GetString below, so their NULLs must become '' before the
            ' reader opens.
            cmd1.CommandText = "Update tax1 set payee='' where (payee IS NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "Update tax1 set tax='' where (tax IS NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "select payee,tax from tax1"

            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            While reader2.Read
                Dim str As String
                str = "insert into tax1 (payee,tax,profile) values('" & SqlText(reader2.GetString(0)) & "','" & SqlText(reader2.GetString(1)) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
        ' The chain starts only after the Using block has disposed cn1, so none of these loaders
        ' shares this connection.
        loadbalance()
        loadfam1()
        loadfriends1()
        loadfriendstr1()

    End Sub
    ''' <summary>
    ''' Copies tbalances1; the second CommandText assignment is the one executed. acctid is
    ''' rewritten to '' so that GetString(0) can read it. date1 gets no rewrite and goes through
    ''' Convert.ToDateTime, so it must be set on every source row.
    ''' </summary>
    Public Sub loadbalance()
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from tbalances1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "UPDATE tbalances1 SET name1 = '' WHERE (name1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tbalances1 SET type1 = '' WHERE (type1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tbalances1 SET acctid = '' WHERE (acctid Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tbalances1 SET balance = 0 WHERE (balance Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "select acctid,balance,date1 from tbalances1"
            cmd1.CommandText = "select acctid,balance,date1,name1,type1 from tbalances1"
            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            Dim str As String
            While reader2.Read
                ' The balance goes through its string form, as in loadcategory1, while name1 and
                ' type1 go through ToString and Convert.ToString, both of which turn a NULL into
                ' ''.
                str = "insert into tbalances1 (acctid,balance,date1,profile,name1,type1) values('" & SqlText(reader2.GetString(0)) & "','" & SqlValue(Convert.ToDecimal(reader2.GetValue(1).ToString)) & "','" & SqlValue(Convert.ToDateTime(reader2.GetValue(2))) & "','" & SqlText(My.Settings.profile) & "','" & SqlText(reader2.GetValue(3).ToString) & "','" & SqlText(Convert.ToString(reader2.GetValue(4))) & "')"
                Call insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Copies tblfam1, keyed on profiles1. name is read with GetString and bdate1 with
    ''' Convert.ToDateTime, so neither may be NULL, while relationship tolerates NULL through
    ''' ToString. After that it continues with loadsh1.
    ''' </summary>
    Public Sub loadfam1()
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from tblfam1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "select name,relationship,bdate1 from tblfam1"
            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            While reader2.Read
                Dim str As String
                str = "insert into tblfam1 (name,relationship,bdate1,profiles1) values('" & SqlText(reader2.GetString(0)) & "','" & SqlText(reader2.GetValue(1).ToString) & "','" & SqlValue(Convert.ToDateTime(reader2.GetValue(2))) & "','" & SqlText(My.Settings.profile) & "')"
                Call insertdata(str)

            End While
            reader2.Close()
            cn1.Close()
        End Using
        loadsh1()
    End Sub
    ''' <summary>
    ''' Copies securities1 in three phases on the source connection. It first writes '' and 0 over
    ''' NULLs, then copies every row including its source id, and finally turns those placeholders
    ''' back into NULL. The target delete, as elsewhere, goes through insertdata.
    ''' </summary>
    Public Sub loadsh1()
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from securities1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1

            cmd1.CommandText = "UPDATE securities1 SET comments = '' WHERE (comments Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET buy1 = 0 WHERE (buy1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET bcom1 = 0 WHERE (bcom1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET sale1 = 0 WHERE (sale1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET scom1 = 0 WHERE (scom1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET buydate1 = '' WHERE (buydate1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET saledate1 = '' WHERE (saledate1 Is NULL)"
            cmd1.ExecuteNonQuery()

            cmd1.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1,date1,fitid from tr1"

            cmd1.CommandText = ""
            ' Only this assignment is executed; the earlier ones are overwritten before
            ' ExecuteReader.
            cmd1.CommandText = "Select id,sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty from securities1"
            Dim str As String
            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            While reader2.Read

                str = "Insert into sec1(id,sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty,profile) values('" & reader2.GetInt32(0) & "','" & reader2.GetValue(1).ToString & "','" & Convert.ToDouble(reader2.GetValue(2)) & "','" & Convert.ToDouble(reader2.GetValue(3)) & "','" & Convert.ToDouble(reader2.GetValue(4)) & "','" & Convert.ToDouble(reader2.GetValue(5)) & "','" & Convert.ToDateTime(reader2.GetValue(6)) & "','" & Convert.ToDateTime(reader2.GetValue(7)) & "','" & reader2.GetValue(8).ToString & "','" & Convert.ToInt32(reader2.GetValue(9)) & "','" & My.Settings.profile & "')"

                ' The id is copied from the source, so target rows repeat the source ids. Prices,
                ' commissions and dates go through SqlValue. qty goes through Convert.ToInt32 with
                ' no NULL rewrite, so a NULL qty throws and ends the method before the NULLs are
                ' restored.
                Call insertdata("Insert into securities1(id,sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty,profile) values('" & reader2.GetInt32(0) & "','" & SqlText(reader2.GetValue(1).ToString) & "','" & SqlValue(Convert.ToDouble(reader2.GetValue(2))) & "','" & SqlValue(Convert.ToDouble(reader2.GetValue(3))) & "','" & SqlValue(Convert.ToDouble(reader2.GetValue(4))) & "','" & SqlValue(Convert.ToDouble(reader2.GetValue(5))) & "','" & SqlValue(Convert.ToDateTime(reader2.GetValue(6))) & "','" & SqlValue(Convert.ToDateTime(reader2.GetValue(7))) & "','" & SqlText(reader2.GetValue(8).ToString) & "','" & Convert.ToInt32(reader2.GetValue(9)) & "','" & SqlText(My.Settings.profile) & "')")

            End While
            reader2.Close()


            ' The restore tests values, not origin. A buy1 that was genuinely 0, or a comment that
            ' was genuinely '' before the first rewrite, also ends up NULL. These statements run
            ' only after reader2 is closed.
            cmd1.CommandText = "UPDATE securities1 SET comments = NULL WHERE (comments='')"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET buy1 = NULL WHERE (buy1=0)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET bcom1 = NULL WHERE (bcom1=0)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET sale1 = NULL WHERE (sale1=0)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET scom1 = NULL WHERE (scom1=0)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET buydate1 = NULL WHERE (buydate1='')"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE securities1 SET saledate1 = NULL WHERE (saledate1='')"
            cmd1.ExecuteNonQuery()
            cn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Runs one statement against the target database (Test12ConnectionString), which every loader
    ''' uses for its delete and its inserts. Each call opens and closes its own connection, so
    ''' copying n rows opens n+1 connections. Any exception is caught and shown with the statement
    ''' text, and the method then returns normally, so a failed delete does not stop the inserts
    ''' that follow it.
    ''' </summary>
    Public Sub insertdata(ByVal str1 As String)
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test12ConnectionString
            cn1.Open()
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = str1
            Try
                cmd1.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(cmd1.CommandText + vbCrLf + ex.Message.ToString())
            End Try
            cn1.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Copies friendsall1, keyed on profiles1. The name and email NULL rewrites change the source
    ''' table, although both columns are read through conversions that already turn NULL into ''.
    ''' </summary>
    Public Sub loadfriends1()
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from friendsall1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "UPDATE friendsall1 SET name = '' WHERE (name Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE friendsall1 SET email = '' WHERE (email Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "select name,email from friendsall1"

            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader

            While reader2.Read
                Dim str As String
                str = "insert into friendsall1 (name,email,profiles1) values('" & SqlText(Convert.ToString(reader2.GetValue(0))) & "','" & SqlText(reader2.GetValue(1).ToString) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Copies friendstr1; only the second select, which adds description, is executed. payee is
    ''' NULL-rewritten for GetString, while date has no rewrite and must be set. amount and credit1
    ''' are zeroed first and copied as Double through SqlValue. Afterwards it continues with
    ''' loadassets1, which in turn runs loadassetstr1.
    ''' </summary>
    Public Sub loadfriendstr1()
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from friendstr1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1

            cmd1.CommandText = "UPDATE friendstr1 SET payee = '' WHERE (payee Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE friendstr1 SET amount = 0 WHERE (amount Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE friendstr1 SET credit1 = 0 WHERE (credit1 Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE friendstr1 SET description = '' WHERE (description Is NULL)"
            cmd1.ExecuteNonQuery()

            cmd1.CommandText = "select payee,date,amount,credit1 from friendstr1"
            cmd1.CommandText = "select payee,date,amount,credit1,description from friendstr1"

            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader

            While reader2.Read
                Dim str As String
                str = "Insert into friendstr1(payee,date,amount,credit1,profiles1,description) values('" & SqlText(reader2.GetString(0)) & "','" & SqlValue(Convert.ToDateTime(reader2.GetValue(1))) & "','" & SqlValue(Convert.ToDouble(reader2.GetValue(2))) & "','" & SqlValue(Convert.ToDouble(reader2.GetValue(3))) & "','" & SqlText(My.Settings.profile) & "','" & SqlText(reader2.GetValue(4).ToString) & "')"

                insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
        loadassets1()
    End Sub
    ''' <summary>
    ''' Copies tblassets1. Every column is read through ToString, so a NULL name1 is copied as ''.
    ''' After the connection is closed it continues with loadassetstr1.
    ''' </summary>
    Public Sub loadassets1()
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from tblassets1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "UPDATE tblassets1 SET description = '' WHERE (description Is NULL)"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "UPDATE tblassets1 SET type1 = '' WHERE (type1 Is NULL)"
            cmd1.ExecuteNonQuery()

            cmd1.CommandText = "select name1,description,type1 from tblassets1"

            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            While reader2.Read
                Dim str As String
                str = "insert into tblassets1(name1,description,type1,profiles1) values('" & SqlText(reader2.GetValue(0).ToString) & "','" & SqlText(reader2.GetValue(1).ToString) & "','" & SqlText(reader2.GetValue(2).ToString) & "','" & SqlText(My.Settings.profile) & "')"
                Call insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using

        loadassetstr1()
    End Sub
    Public Sub loadassetstr1()
        Using cn1 = New SqlCeConnection
            cn1.ConnectionString = My.Settings.Test11ConnectionString
            cn1.Open()
            Dim samplestr As String = "Delete from tblassetstr1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            Call insertdata(samplestr)
            Dim cmd1 As SqlCeCommand = New SqlCeCommand
            cmd1.Connection = cn1
            cmd1.CommandText = "select assetname1,payee,date,amount,credit1 from tblassetstr1"
            Dim reader2 As SqlCeDataReader = cmd1.ExecuteReader
            Dim str As String
            While reader2.Read
                str = "insert into tblassetstr1(assetname1,payee,date,amount,credit1,profiles1) values('" & SqlText(reader2.GetValue(0).ToString) & "','" & SqlText(Convert.ToString(reader2.GetValue(1))) & "','" & SqlValue(System.Convert.ToDateTime(reader2.GetValue(2))) & "','" & SqlValue(System.Convert.ToDouble(reader2.GetValue(3))) & "','" & SqlValue(System.Convert.ToDouble(reader2.GetValue(4))) & "','" & SqlText(My.Settings.profile) & "')"
                Call insertdata(str)
            End While
            reader2.Close()
            cn1.Close()
        End Using
    End Sub

End Class
