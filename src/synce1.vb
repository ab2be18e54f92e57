' Copies one user's data from the database named by Test11ConnectionString into the one named by
' Test12ConnectionString, table by table, and tags every copied row with the current
' My.Settings.profile. Each load method opens its own source connection and deletes that profile's
' rows from the target through insertdata. Most of them then overwrite NULLs in the source with ''
' or 0 so the per-row conversions don't fail. Each then reads every source row and builds one
' literal INSERT per row, escaped with SqlText and formatted with savep1.SqlValue. Some loaders
' chain into others after their Using block: loadrules1 ends with loadessentials1, and
' LoadTaxRates ends with loadbalance, loadfam1 (which runs loadsh1), loadfriends1 and
' loadfriendstr1 (which runs loadassets1, then loadassetstr1). checkfitid1 and insertdata1 work
' only on the source database, filling in tr1.fitid.
Imports System.Data.SqlServerCe

Public Class synce1
    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a '...' SQL literal. For example, a
    ''' profile named Home's becomes Home''s, and the delete reads profile='Home''s'. It does not
    ''' add the surrounding quotes; callers write those around it.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Gives every tr1 row that has no fitid a fitid equal to its own id, in the source database.
    ''' The reader stays open on this connection while each update runs on the separate connection
    ''' that insertdata1 opens.
    ''' </summary>
    Public Sub checkfitid1()
        Using cndb As New SqlCeConnection
            Dim cmd As SqlCeCommand
            Dim dr As SqlCeDataReader

            Dim str As String
            cndb.ConnectionString = My.Settings.Test11ConnectionString
            cndb.Open()

            cmd = New SqlCeCommand()
            cmd.Connection = cndb

            ' Only rows with a NULL fitid are picked, so rows that already have one, including the
            ' '' that loadtr1 writes, are left alone on a rerun.
            cmd.CommandText = "Select id from tr1 where fitid is NULL"
            dr = cmd.ExecuteReader()


            While (dr.Read())

                ' The id is written twice: once as text inside quotes for fitid, and once as an
                ' integer for the WHERE. For example, id 42 gives Update tr1 set fitid='42' where
                ' id=42.
                str = "Update tr1 set fitid='" & dr.GetValue(0).ToString() & "' where id=" & Convert.ToInt32(dr.GetValue(0))
                ' Writes each row's statement to the debug output before that row's update runs.
                System.Diagnostics.Debug.WriteLine(str)
                ' Runs one statement per row, so a table with n NULL fitids costs n separate
                ' connection opens.
                insertdata1(str)
            End While

            dr.Close()

            cndb.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Runs one non-query statement on the source (Test11) database, on a fresh connection. Unlike
    ''' insertdata, it has no Try, so a failing statement raises out to checkfitid1 and stops its
    ''' loop.
    ''' </summary>
    Public Sub insertdata1(ByVal str1 As String)
        Using cndb As New SqlCeConnection

            Dim cmd As SqlCeCommand


            cndb.ConnectionString = My.Settings.Test11ConnectionString
            cndb.Open()

            cmd = New SqlCeCommand()
            cmd.Connection = cndb
            cmd.CommandText = str1

            cmd.ExecuteNonQuery()

            cndb.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Replaces the current profile's tr1 rows in the target with a copy of every tr1 row in the
    ''' source.
    ''' </summary>
    Public Sub loadtr1(ByVal login1 As String)
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader

            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()

            ' The delete goes to the target through insertdata. If it fails, a message box appears
            ' and the copy still goes ahead on top of any rows left behind.
            strmdf = "Delete from tr1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)
            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            ' These NULL-to-placeholder updates run with no transaction, so they stay in the
            ' source database after the copy.
            cmdmdf.CommandText = "UPDATE tr1 SET description = '' WHERE (description Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr1 SET category = '' WHERE (category Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr1 SET links = '' WHERE (links Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr1 SET description = '' WHERE (description Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr1 SET essentials1 = '' WHERE (essentials1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            ' amount and credit1 must not be NULL. Amount passes through ToString first, and a
            ' NULL would give "", which Convert.ToDecimal cannot parse. credit1 goes straight to
            ' Convert.ToDecimal, which cannot convert DBNull.
            cmdmdf.CommandText = "UPDATE tr1 SET amount = 0 WHERE (amount Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr1 SET credit1 = 0 WHERE (credit1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr1 SET date1 = '' WHERE (date1 Is NULL)"
            cmdmdf.ExecuteNonQuery()
            cmdmdf.CommandText = "UPDATE tr1 SET fitid = '' WHERE (fitid Is NULL)"

            cmdmdf.CommandText = "select payee, date, description,category,amount,credit1 from tr1"
            cmdmdf.CommandText = "select payee, date, description,category,amount,credit1,essentials1 from tr1"
            cmdmdf.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links from tr1"
            cmdmdf.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1 from tr1"
            cmdmdf.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1,date1,fitid from tr1"
            ' The reader's column indexes follow the final SELECT: 0 payee, 1 date, 2 description,
            ' 3 category, 4 amount, 5 credit1, 6 essentials1, 7 links, 8 accounts1, 9 date1, 10
            ' fitid.
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                ' The profile is taken from settings, not from the source row. Dates and decimals
                ' are joined in as text in one form whatever the culture (savep1.SqlValue).
                strtr1 = "insert into tr1(payee,date,description,category,amount,credit1,profile,essentials1,links,accounts1,date1,fitid) values('" & SqlText(drmdf.GetValue(0).ToString()) & "','" & savep1.SqlValue(Convert.ToDateTime(drmdf.GetValue(1))) & "','" & SqlText(drmdf.GetValue(2).ToString()) & "','" & SqlText(drmdf.GetValue(3).ToString()) & "','" & savep1.SqlValue(Convert.ToDecimal(drmdf.GetValue(4).ToString())) & "','" & savep1.SqlValue(Convert.ToDecimal(drmdf.GetValue(5))) & "','" & SqlText(My.Settings.profile) & "','" & SqlText(drmdf.GetValue(6).ToString()) & "','" & SqlText(drmdf.GetValue(7).ToString()) & "','" & SqlText(drmdf.GetValue(8).ToString()) & "','" & savep1.SqlValue(Convert.ToDateTime(drmdf.GetValue(9))) & "','" & SqlText(drmdf.GetValue(10).ToString()) & "')"
                ' In the INSERT, profile sits seventh, between credit1 and essentials1. The values
                ' are therefore laid out to match the INSERT column list, not the reader's
                ' indexes. A failed row is reported by insertdata and the loop moves on.
                insertdata(strtr1)
            End While

            drmdf.Close()

            cnmdf.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Does the same copy as loadtr1 for tr11, whose profile column is profiles1. It copies eight
    ''' source columns.
    ''' </summary>
    Public Sub loadtr11(ByVal login1 As String)
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader

            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()

            ' The target tr11 is cleared on profiles1, not on profile as in loadtr1.
            strmdf = "Delete from tr11 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)
            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            cmdmdf.CommandText = "UPDATE tr11 SET description = '' WHERE (description Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr11 SET category = '' WHERE (category Is NULL)"
            cmdmdf.ExecuteNonQuery()

            ' The source column is link, while the INSERT below writes it into a target column
            ' named links. Renaming either side means changing both the SELECT and the INSERT.
            cmdmdf.CommandText = "UPDATE tr11 SET link = '' WHERE (link Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr11 SET description = '' WHERE (description Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr11 SET essentials1 = '' WHERE (essentials1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr11 SET amount = 0 WHERE (amount Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tr11 SET credit1 = 0 WHERE (credit1 Is NULL)"
            cmdmdf.ExecuteNonQuery()


            cmdmdf.CommandText = "select payee, date, description,category,amount,credit1 from tr11"
            cmdmdf.CommandText = "select payee, date, description,category,amount,credit1,essentials1 from tr11"
            cmdmdf.CommandText = "select payee, date, description,category,amount,credit1,essentials1,link from tr11"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                ' date is not normalized here, so a NULL date makes Convert.ToDateTime raise out
                ' of this method, outside insertdata's Try.
                strtr1 = "insert into tr11(payee,date,description,category,amount,credit1,profiles1,essentials1,links) values('" & SqlText(drmdf.GetValue(0).ToString()) & "','" & savep1.SqlValue(Convert.ToDateTime(drmdf.GetValue(1))) & "','" & SqlText(drmdf.GetValue(2).ToString()) & "','" & SqlText(drmdf.GetValue(3).ToString()) & "','" & savep1.SqlValue(Convert.ToDecimal(drmdf.GetValue(4).ToString())) & "','" & savep1.SqlValue(Convert.ToDecimal(drmdf.GetValue(5))) & "','" & SqlText(My.Settings.profile) & "','" & SqlText(drmdf.GetValue(6).ToString()) & "','" & SqlText(drmdf.GetValue(7).ToString()) & "')"
                insertdata(strtr1)
            End While

            drmdf.Close()

            cnmdf.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Copies category1 (category and budget) for the current profile.
    ''' </summary>
    Public Sub loadcategory1(ByVal login1 As String)
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()
            strmdf = "Delete from category1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            ' budget is read through ToString and then Convert.ToDecimal, so a NULL would become
            ' "" and fail to parse. Setting it to 0 first avoids that.
            cmdmdf.CommandText = "UPDATE category1 SET budget = 0 WHERE (budget Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "select category,budget from category1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                ' category is read with GetString and has no NULL placeholder, so a NULL category
                ' raises out of the method.
                strtr1 = "insert into category1 (category,budget,profile) values('" & SqlText(drmdf.GetString(0)) & "','" & savep1.SqlValue(Convert.ToDecimal(drmdf.GetValue(1).ToString)) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(strtr1)
            End While

            drmdf.Close()
            cnmdf.Close()

        End Using
    End Sub

    ''' <summary>
    ''' Copies rules1 (payee and category pairs) for the current profile. It then copies essentials1
    ''' once its own connection is disposed.
    ''' </summary>
    Public Sub loadrules1(ByVal login1 As String)
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()
            strmdf = "Delete from rules1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            cmdmdf.CommandText = "select payee,category from rules1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                ' Both columns are read with GetString and neither has a NULL placeholder, so each
                ' source row needs a payee and a category. This loader joins with + where the
                ' others use &; for these String operands the result is the same.
                strtr1 = "insert into rules1 (payee, category,profile) values('" + SqlText(drmdf.GetString(0)) + "','" + SqlText(drmdf.GetString(1)) + "','" + SqlText(My.Settings.profile) + "')"
                insertdata(strtr1)
            End While

            drmdf.Close()
            cnmdf.Close()

        End Using
        ' Runs after the Using block, so the rules1 source connection is already disposed before
        ' essentials1 opens its own.
        loadessentials1()
    End Sub
    ''' <summary>
    ''' Copies essentials1 the same way rules1 is copied, with the same requirement that payee and
    ''' category are not NULL.
    ''' </summary>
    Public Sub loadessentials1()
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()
            strmdf = "Delete from essentials1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            cmdmdf.CommandText = "select payee,category from essentials1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                strtr1 = "insert into essentials1 (payee, category,profile) values('" + SqlText(drmdf.GetString(0)) + "','" + SqlText(drmdf.GetString(1)) + "','" + SqlText(My.Settings.profile) + "')"
                insertdata(strtr1)
            End While

            drmdf.Close()
            cnmdf.Close()

        End Using

    End Sub

    ''' <summary>
    ''' Copies the tax table (taxp1 and short1) for the current profile.
    ''' </summary>
    Public Sub loadtax1(ByVal login1 As String)
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()
            strmdf = "Delete from tax where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            ' Only short1 gets a placeholder. taxp1 is read with GetString and must not be NULL.
            cmdmdf.CommandText = "UPDATE tax SET short1 = '' WHERE (short1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "select taxp1,short1 from tax"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                strtr1 = "insert into tax (taxp1,short1,profile) values('" & SqlText(drmdf.GetString(0)) & "','" & SqlText(drmdf.GetString(1)) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(strtr1)
            End While

            drmdf.Close()
            cnmdf.Close()

        End Using
    End Sub

    ''' <summary>
    ''' Copies tax1 (payee and tax) for the current profile. It then runs the balance, family,
    ''' friends and assets loaders in a fixed order, each on its own connection.
    ''' </summary>
    Public Sub LoadTaxRates(ByVal login1 As String)
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()
            strmdf = "Delete from tax1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf


            ' Both columns are read with GetString, so both get '' in place of NULL before the
            ' read.
            cmdmdf.CommandText = "Update tax1 set payee='' where (payee IS NULL)"
            cmdmdf.ExecuteNonQuery()


            cmdmdf.CommandText = "Update tax1 set tax='' where (tax IS NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "select payee,tax from tax1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                strtr1 = "insert into tax1 (payee,tax,profile) values('" & SqlText(drmdf.GetString(0)) & "','" & SqlText(drmdf.GetString(1)) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(strtr1)
            End While

            drmdf.Close()
            cnmdf.Close()

        End Using
        ' The order matters only to the extent that each loader finishes, and its errors stop the
        ' chain, before the next starts. An exception in loadbalance skips all the loaders after
        ' it.
        loadbalance()
        loadfam1()
        loadfriends1()
        loadfriendstr1()
    End Sub
    ''' <summary>
    ''' Copies tbalances1 (acctid, balance, date1, name1 and type1) for the current profile.
    ''' </summary>
    Public Sub loadbalance()
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()
            strmdf = "Delete from tbalances1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            ' name1 and type1 are read through ToString, where a NULL would already become "".
            ' acctid is read with GetString, so it needs the placeholder.
            cmdmdf.CommandText = "UPDATE tbalances1 SET name1 = '' WHERE (name1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tbalances1 SET type1 = '' WHERE (type1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tbalances1 SET acctid = '' WHERE (acctid Is NULL)"
            cmdmdf.ExecuteNonQuery()

            ' balance goes through ToString and Convert.ToDecimal, so 0 replaces NULL to keep the
            ' parse from failing on "".
            cmdmdf.CommandText = "UPDATE tbalances1 SET balance = 0 WHERE (balance Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "select acctid,balance,date1 from tbalances1"
            cmdmdf.CommandText = "select acctid,balance,date1,name1,type1 from tbalances1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                ' date1 is not normalized, so a NULL date1 makes Convert.ToDateTime raise out of
                ' the method.
                strtr1 = "insert into tbalances1 (acctid,balance,date1,profile,name1,type1) values('" & SqlText(drmdf.GetString(0)) & "','" & savep1.SqlValue(Convert.ToDecimal(drmdf.GetValue(1).ToString)) & "','" & savep1.SqlValue(Convert.ToDateTime(drmdf.GetValue(2))) & "','" & SqlText(My.Settings.profile) & "','" & SqlText(drmdf.GetValue(3).ToString) & "','" & SqlText(drmdf.GetValue(4).ToString) & "')"

                insertdata(strtr1)
            End While
            drmdf.Close()
            cnmdf.Close()

        End Using

    End Sub
    ''' <summary>
    ''' Copies tblfam1 (name, relationship and bdate1) under profiles1, then copies securities.
    ''' </summary>
    Public Sub loadfam1()
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()
            strmdf = "Delete from tblfam1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            cmdmdf.CommandText = "select name,relationship,bdate1 from tblfam1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                ' name uses GetString and bdate1 uses Convert.ToDateTime, so both must be present.
                ' relationship goes through ToString, so a NULL becomes ''.
                strtr1 = "insert into tblfam1 (name,relationship,bdate1,profiles1) values('" & SqlText(drmdf.GetString(0)) & "','" & SqlText(drmdf.GetValue(1).ToString) & "','" & savep1.SqlValue(Convert.ToDateTime(drmdf.GetValue(2))) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(strtr1)
            End While

            drmdf.Close()
            cnmdf.Close()

        End Using
        ' Securities are copied here, after family, and so still inside the chain started by
        ' LoadTaxRates.
        loadsh1()

    End Sub
    ''' <summary>
    ''' Copies securities1 for the current profile. The NULL placeholders are wrapped in a
    ''' transaction on the source connection so they can be undone afterwards.
    ''' </summary>
    Public Sub loadsh1()
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String
            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()

            strmdf = "Delete from securities1 where profile='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)
            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf
            ' The command is enlisted in the transaction before any update, because a command on a
            ' connection with an open transaction must carry that transaction.
            cmdmdf.Transaction = cnmdf.BeginTransaction()

            ' These placeholders let the conversions below run, and the transaction is rolled back
            ' after the copy so the source keeps its original values.
            cmdmdf.CommandText = "UPDATE securities1 SET comments = '' WHERE (comments Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET buy1 = 0 WHERE (buy1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET bcom1 = 0 WHERE (bcom1 Is NULL)"
            cmdmdf.ExecuteNonQuery()


            cmdmdf.CommandText = "UPDATE securities1 SET sale1 = 0 WHERE (sale1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET scom1 = 0 WHERE (scom1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET buydate1 = '' WHERE (buydate1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET saledate1 = '' WHERE (saledate1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1,date1,fitid from tr1"
            cmdmdf.CommandText = ""
            ' The reader runs inside the same transaction, so it sees the placeholder values
            ' written just above.
            cmdmdf.CommandText = "Select id,sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty from securities1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                strtr1 = "Insert into sec1(id,sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty,profile) values('" & drmdf.GetInt32(0) & "','" & SqlText(drmdf.GetValue(1).ToString()) & "','" & Convert.ToDouble(drmdf.GetValue(2)) & "','" & Convert.ToDouble(drmdf.GetValue(3)) & "','" & Convert.ToDouble(drmdf.GetValue(4)) & "','" & Convert.ToDouble(drmdf.GetValue(5)) & "','" & Convert.ToDateTime(drmdf.GetValue(6)) & "','" & Convert.ToDateTime(drmdf.GetValue(7)) & "','" & SqlText(drmdf.GetValue(8).ToString()) & "','" & Convert.ToInt32(drmdf.GetValue(9)) & "','" & SqlText(My.Settings.profile) & "')"

                ' id is copied from the source, so target rows keep their source ids. qty has no
                ' placeholder, so a NULL qty makes Convert.ToInt32 raise out of the method before
                ' the rollback.
                strtr1 = "Insert into securities1(id,sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty,profile) values('" & drmdf.GetInt32(0) & "','" & SqlText(drmdf.GetValue(1).ToString()) & "','" & savep1.SqlValue(Convert.ToDouble(drmdf.GetValue(2))) & "','" & savep1.SqlValue(Convert.ToDouble(drmdf.GetValue(3))) & "','" & savep1.SqlValue(Convert.ToDouble(drmdf.GetValue(4))) & "','" & savep1.SqlValue(Convert.ToDouble(drmdf.GetValue(5))) & "','" & savep1.SqlValue(Convert.ToDateTime(drmdf.GetValue(6))) & "','" & savep1.SqlValue(Convert.ToDateTime(drmdf.GetValue(7))) & "','" & SqlText(drmdf.GetValue(8).ToString()) & "','" & Convert.ToInt32(drmdf.GetValue(9)) & "','" & SqlText(My.Settings.profile) & "')"

                ' The inserts go through insertdata on the Test12 connection, outside this
                ' transaction, so they stay after the rollback below.
                insertdata(strtr1)
            End While

            drmdf.Close()

            ' These run inside the transaction once the reader is closed; the rollback below undoes
            ' them along with the placeholders, so no source value changes.
            cmdmdf.CommandText = "UPDATE securities1 SET comments = NULL WHERE (comments='')"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET buy1 = NULL WHERE (buy1=0)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET bcom1 = NULL WHERE (bcom1=0)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET sale1 = NULL WHERE (sale1=0)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET scom1 = NULL WHERE (scom1=0)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET buydate1 = NULL WHERE (buydate1='')"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE securities1 SET saledate1 = NULL WHERE (saledate1='')"
            cmdmdf.ExecuteNonQuery()

            ' Undoes every placeholder and reversal update on the source. Nothing here touches the
            ' target, and the target's delete and inserts are not undone.
            cmdmdf.Transaction.Rollback()
            cnmdf.Close()

        End Using
    End Sub
    ''' <summary>
    ''' Runs one statement against the target (Test12) database on a fresh connection. Every load
    ''' method sends its delete and each row's insert through here.
    ''' </summary>
    Public Sub insertdata(ByVal str1 As String)

        Using cndb As New SqlCeConnection

            Dim cmd As SqlCeCommand


            ' This is the only method that uses Test12ConnectionString. Everything else reads or
            ' normalizes the Test11 database.
            cndb.ConnectionString = My.Settings.Test12ConnectionString
            cndb.Open()

            cmd = New SqlCeCommand()
            cmd.Connection = cndb
            cmd.CommandText = str1
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                ' A failure shows the statement and the error in a message box and then returns
                ' normally, so the calling loop goes on to the next row. Each failing row costs
                ' one modal box.
                MsgBox(cmd.CommandText + vbCrLf + ex.Message.ToString)
            End Try

            cndb.Close()
        End Using

    End Sub

    ''' <summary>
    ''' Copies friendsall1 (name and email) under profiles1.
    ''' </summary>
    Public Sub loadfriends1()
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()

            strmdf = "Delete from friendsall1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            ' Both columns are read through Convert.ToString or ToString, which turn DBNull into
            ' "". The placeholders therefore change the source without changing what is copied.
            cmdmdf.CommandText = "UPDATE friendsall1 SET name = '' WHERE (name Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE friendsall1 SET email = '' WHERE (email Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "select name,email from friendsall1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                strtr1 = "insert into friendsall1 (name,email,profiles1) values('" & SqlText(Convert.ToString(drmdf.GetValue(0))) & "','" & SqlText(drmdf.GetValue(1).ToString) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(strtr1)
            End While
            drmdf.Close()
            cnmdf.Close()

        End Using

    End Sub
    ''' <summary>
    ''' Copies friendstr1 (payee, date, amount, credit1 and description) under profiles1, then
    ''' copies the asset tables.
    ''' </summary>
    Public Sub loadfriendstr1()
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()
            strmdf = "Delete from friendstr1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)
            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            cmdmdf.CommandText = "UPDATE friendstr1 SET payee = '' WHERE (payee Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE friendstr1 SET amount = 0 WHERE (amount Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE friendstr1 SET credit1 = 0 WHERE (credit1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE friendstr1 SET description = '' WHERE (description Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "select payee,date,amount,credit1 from friendstr1"
            cmdmdf.CommandText = "select payee,date,amount,credit1,description from friendstr1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                ' date has no placeholder, so a NULL date raises out of the method. The loaders
                ' that follow in the chain do not run.
                strtr1 = "Insert into friendstr1(payee,date,amount,credit1,profiles1,description) values('" & SqlText(drmdf.GetString(0)) & "','" & savep1.SqlValue(Convert.ToDateTime(drmdf.GetValue(1))) & "','" & savep1.SqlValue(Convert.ToDouble(drmdf.GetValue(2))) & "','" & savep1.SqlValue(Convert.ToDouble(drmdf.GetValue(3))) & "','" & SqlText(My.Settings.profile) & "','" & SqlText(drmdf.GetValue(4).ToString) & "')"
                insertdata(strtr1)

            End While

            drmdf.Close()
            cnmdf.Close()

        End Using
        ' Assets are copied only after friend transactions, and their transaction rows only after
        ' the assets themselves.
        loadassets1()
    End Sub
    ''' <summary>
    ''' Copies tblassets1 (name1, description and type1) under profiles1, then its transaction rows.
    ''' </summary>
    Public Sub loadassets1()
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()

            strmdf = "Delete from tblassets1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            cmdmdf.CommandText = "UPDATE tblassets1 SET description = '' WHERE (description Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "UPDATE tblassets1 SET type1 = '' WHERE (type1 Is NULL)"
            cmdmdf.ExecuteNonQuery()

            cmdmdf.CommandText = "select name1,description,type1 from tblassets1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                ' Every column is read through ToString, so a NULL name1 is copied as '' even
                ' though it has no placeholder.
                strtr1 = "insert into tblassets1(name1,description,type1,profiles1) values('" & SqlText(drmdf.GetValue(0).ToString) & "','" & SqlText(drmdf.GetValue(1).ToString) & "','" & SqlText(drmdf.GetValue(2).ToString) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(strtr1)
            End While
            drmdf.Close()
            cnmdf.Close()

        End Using
        ' Runs once this method's source connection is disposed.
        loadassetstr1()

    End Sub
    ''' <summary>
    ''' Copies tblassetstr1 (assetname1, payee, date, amount and credit1) under profiles1. It has no
    ''' placeholders, so date, amount and credit1 must not be NULL in the source.
    ''' </summary>
    Public Sub loadassetstr1()
        Using cnmdf As New SqlCeConnection
            Dim cmdmdf As SqlCeCommand
            Dim drmdf As SqlCeDataReader
            Dim strmdf, strtr1 As String


            cnmdf.ConnectionString = My.Settings.Test11ConnectionString
            cnmdf.Open()

            strmdf = "Delete from tblassetstr1 where profiles1='" & SqlText(My.Settings.profile) & "'"
            insertdata(strmdf)

            cmdmdf = New SqlCeCommand()
            cmdmdf.Connection = cnmdf

            cmdmdf.CommandText = "select assetname1,payee,date,amount,credit1 from tblassetstr1"
            drmdf = cmdmdf.ExecuteReader()


            While (drmdf.Read())

                ' assetname1 and payee go through ToString and become '' when NULL. The date and
                ' the two amounts are converted first and then formatted by savep1.SqlValue.
                strtr1 = "insert into tblassetstr1(assetname1,payee,date,amount,credit1,profiles1) values('" & SqlText(drmdf.GetValue(0).ToString) & "','" & SqlText(drmdf.GetValue(1).ToString) & "','" & savep1.SqlValue(Convert.ToDateTime(drmdf.GetValue(2))) & "','" & savep1.SqlValue(Convert.ToDouble(drmdf.GetValue(3))) & "','" & savep1.SqlValue(Convert.ToDouble(drmdf.GetValue(4))) & "','" & SqlText(My.Settings.profile) & "')"
                insertdata(strtr1)

            End While
            drmdf.Close()
            cnmdf.Close()

        End Using
    End Sub
End Class
