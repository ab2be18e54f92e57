Imports System.Data.SqlServerCe

Public Class mprofilesall1
    ''' <summary>
    ''' Multiplier applied to the money columns (amount, credit1, balance) as they are copied. It
    ''' starts at 0, so a caller that never sets it copies every such value as "0". With cconv1 = 2,
    ''' an amount of 12.50 is written as "25".
    ''' </summary>
    Public cconv1 As Double
    ''' <summary>
    ''' Returns True when any tblprofilesall1 row for login1 has a password exactly equal to
    ''' password1. A null login1 is looked up as the empty string. On success the login is stored in
    ''' My.Settings.profile, which is the key every load method below filters on, so this must
    ''' succeed before any load runs.
    ''' </summary>
    Public Function checkprofile(ByVal login1 As String, ByVal password1 As String) As Boolean
        Dim result As Boolean = False
        Using dbconn As New SqlCeConnection

            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()

            Dim dbcmd As SqlCeCommand = New SqlCeCommand()

            dbcmd.Connection = dbconn
            dbcmd.CommandText = "select profiles1, password from tblprofilesall1 where profiles1=@login"
            dbcmd.Parameters.AddWithValue("@login", If(login1, ""))

            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            Do While dbread.Read()
                If (dbread.GetString(1) = password1) Then
                    result = True
                End If
            Loop
            dbread.Close()
            dbconn.Close()
            ' The setting is written only on a match, so a failed attempt leaves any previously
            ' signed-in profile in place.
            If result Then
                My.Settings.profile = login1
            End If
        End Using
        Return (result)

    End Function
    Public Function insertdata1(ByVal login1 As String, ByVal password1 As String) As Boolean
        Dim result As Boolean = True
        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()

            dbcmd.Connection = dbconn
            dbcmd.CommandText = "select profiles1, password from tblprofilesall1 where profiles1=@login"
            dbcmd.Parameters.AddWithValue("@login", If(login1, ""))

            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            ' The query already filters on the name, so this loop only confirms that a returned
            ' row's stored name equals login1 under VB string comparison.
            Do While dbread.Read()
                If (dbread.GetString(0) = login1) Then
                    result = False

                End If
            Loop
            dbread.Close()


            If (result = True) Then
                dbcmd.CommandText = "insert into tblprofilesall1 (profiles1,password) values(@login,@password)"
                dbcmd.Parameters.AddWithValue("@password", If(password1, ""))

                dbcmd.ExecuteNonQuery()
            End If
            dbconn.Close()
        End Using
        Return (result)


    End Function
    ''' <summary>
    ''' Copies the current profile's tr1 transactions into tr1 of the database named by
    ''' Test11ConnectionString. Before reading, NULL text columns are blanked and NULL amount and
    ''' credit1 values are set to 0 across the whole source table, not only this profile's rows.
    ''' This means the ToString and Convert.ToDecimal calls below never see DBNull for those
    ''' columns.
    ''' </summary>
    Public Sub loadtr1(ByVal login1 As String)

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn
            dbcmd.CommandText = "UPDATE tr1 SET description = '' WHERE (description Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr1 SET category = '' WHERE (category Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr1 SET links = '' WHERE (links Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr1 SET description = '' WHERE (description Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr1 SET essentials1 = '' WHERE (essentials1 Is NULL)"
            dbcmd.ExecuteNonQuery()

            dbcmd.CommandText = "UPDATE tr1 SET amount = 0 WHERE (amount Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr1 SET credit1 = 0 WHERE (credit1 Is NULL)"
            dbcmd.ExecuteNonQuery()
            ' The date and date1 columns are not normalised, so each selected row needs both set.
            ' Convert.ToDateTime and GetDateTime throw on NULL, and nothing here catches that.
            dbcmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1,date1,fitid from tr1 where profile=@profile"
            dbcmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim r7 As String
            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            Do While dbread.Read()
                r7 = "insert into tr1(payee,date,description,category,amount,credit1,essentials1,links,accounts1,date1,fitid) values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10)"

                ' Values go to @p0..@p10 in select order. Dates become strings through CStr in the
                ' current culture, and amounts are multiplied by cconv1 first; for example, a
                ' credit1 of 40 with cconv1 = 0.5 is written as "20". The reader stays open during
                ' each insert, which works because insertdata opens its own connection to the
                ' other database.
                insertdata(r7, _
                    dbread.GetValue(0).ToString, _
                    CStr(Convert.ToDateTime(dbread.GetValue(1))), _
                    dbread.GetValue(2).ToString, _
                    dbread.GetValue(3).ToString, _
                    CStr(Convert.ToDecimal(dbread.GetValue(4).ToString) * cconv1), _
                    CStr(Convert.ToDecimal(dbread.GetValue(5)) * cconv1), _
                    dbread.GetValue(6).ToString, _
                    dbread.GetValue(7).ToString, _
                    dbread.GetValue(8).ToString, _
                    CStr(dbread.GetDateTime(9)), _
                    dbread.GetValue(10).ToString)
            Loop
            dbread.Close()
            dbconn.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Runs the same normalise-then-copy pass for tr11. Its rows are keyed on profiles1 rather than
    ''' profile, and only the first eight columns are carried. A failed row is reported in a message
    ''' box by insertdata and the loop moves on to the next one.
    ''' </summary>
    Public Sub loadtr11(ByVal login1 As String)

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn
            dbcmd.CommandText = "UPDATE tr11 SET description = '' WHERE (description Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr11 SET category = '' WHERE (category Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr11 SET links = '' WHERE (links Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr11 SET description = '' WHERE (description Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr11 SET essentials1 = '' WHERE (essentials1 Is NULL)"
            dbcmd.ExecuteNonQuery()

            dbcmd.CommandText = "UPDATE tr11 SET amount = 0 WHERE (amount Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "UPDATE tr11 SET credit1 = 0 WHERE (credit1 Is NULL)"
            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links from tr11 where profiles1=@profile"
            dbcmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim r7 As String
            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            Do While dbread.Read()
                r7 = "insert into tr11(payee,date,description,category,amount,credit1,essentials1,link) values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7)"

                insertdata(r7, _
                    dbread.GetValue(0).ToString, _
                    CStr(Convert.ToDateTime(dbread.GetValue(1))), _
                    dbread.GetValue(2).ToString, _
                    dbread.GetValue(3).ToString, _
                    CStr(Convert.ToDecimal(dbread.GetValue(4).ToString) * cconv1), _
                    CStr(Convert.ToDecimal(dbread.GetValue(5)) * cconv1), _
                    dbread.GetValue(6).ToString, _
                    dbread.GetValue(7).ToString)
            Loop
            dbread.Close()
            dbconn.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Copies category budgets. NULL budgets are set to 0 first so that Convert.ToDecimal never
    ''' receives an empty string. Unlike amounts, budget is not multiplied by cconv1.
    ''' </summary>
    Sub loadcategory1(ByVal login1 As String)
        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn
            dbcmd.CommandText = "UPDATE category1 SET budget = 0 WHERE (budget Is NULL)"

            dbcmd.ExecuteNonQuery()
            dbcmd.CommandText = "select category,budget from category1 where profile=@profile"
            dbcmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim r7 As String
            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()

            Do While dbread.Read()
                r7 = "insert into category1 (category,budget) values(@p0,@p1)"
                insertdata(r7, dbread.GetValue(0).ToString, CStr(Convert.ToDecimal(dbread.GetValue(1).ToString)))
            Loop
            dbread.Close()
            dbconn.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Copies payee-to-category rules, then runs loadessentials1, so one call loads both tables.
    ''' GetString throws on NULL and nothing blanks these columns beforehand, so payee and category
    ''' must be non-null.
    ''' </summary>
    Sub loadrules1(ByVal login1 As String)

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn

            dbcmd.CommandText = "select payee,category from rules1 where profile=@profile"
            dbcmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim r7 As String
            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            Do While dbread.Read()
                r7 = "insert into rules1 (payee, category) values(@p0,@p1)"
                insertdata(r7, _
                   dbread.GetString(0), _
                   dbread.GetString(1))
            Loop
            dbread.Close()
            dbconn.Close()
        End Using
        loadessentials1()
    End Sub
    ''' <summary>
    ''' Copies essentials1 rows the same way as rules1. loadrules1 calls it, and it reads the
    ''' profile from settings, so it takes no argument.
    ''' </summary>
    Sub loadessentials1()

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn

            dbcmd.CommandText = "select payee,category from essentials1 where profile=@profile"
            dbcmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim r7 As String
            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            Do While dbread.Read()
                r7 = "insert into essentials1 (payee, category) values(@p0,@p1)"
                insertdata(r7, _
                   dbread.GetString(0), _
                   dbread.GetString(1))
            Loop
            dbread.Close()
            dbconn.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Copies tax rows. NULL short1 values are blanked first because GetString cannot read NULL;
    ''' taxp1 gets no such treatment and must be non-null.
    ''' </summary>
    Sub loadtax1(ByVal login1 As String)

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn
            dbcmd.CommandText = "UPDATE tax SET short1 = '' WHERE (short1 Is NULL)"

            dbcmd.ExecuteNonQuery()

            dbcmd.CommandText = "select taxp1,short1 from tax where profile=@profile"
            dbcmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim r7 As String
            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            Do While dbread.Read()
                r7 = "insert into tax (taxp1,short1) values(@p0,@p1)"
                insertdata(r7, _
                   dbread.GetString(0), _
                   dbread.GetString(1))
            Loop
            dbread.Close()
            dbconn.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Copies payee-to-tax mappings from tax1, then calls loadfam1 and loadbalances1, so this one
    ''' call also loads family members and account balances, in that order.
    ''' </summary>
    Sub LoadTaxMappings(ByVal login1 As String)

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn

            dbcmd.CommandText = "select payee,tax from tax1 where profile=@profile"
            dbcmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim r7 As String
            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            Do While dbread.Read()
                r7 = "insert into tax1 (payee,tax) values(@p0,@p1)"
                insertdata(r7, _
                   dbread.GetString(0), _
                   dbread.GetString(1))
            Loop
            dbread.Close()
            dbconn.Close()
        End Using
        loadfam1()
        loadbalances1()


    End Sub
    ''' <summary>
    ''' Copies account balances. The balance is multiplied by cconv1 like the transaction amounts;
    ''' for example, 1000 with cconv1 = 0.5 is written as "500". date1 must be non-null for
    ''' Convert.ToDateTime.
    ''' </summary>
    Sub loadbalances1()

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn

            dbcmd.CommandText = "select acctid,balance,date1,type1,name1 from tbalances1 where profile=@profile"
            dbcmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim r7 As String
            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            Do While dbread.Read()
                ' The insert lists name1 before type1, while the select reads type1 before name1.
                ' The values are therefore passed as column 4 then column 3, which keeps each
                ' value in its own field.
                r7 = "insert into tbalances1 (acctid,balance,date1,name1,type1) values(@p0,@p1,@p2,@p3,@p4)"
                insertdata(r7, _
                   dbread.GetValue(0).ToString, _
                   CStr(Convert.ToDecimal(dbread.GetValue(1).ToString) * cconv1), _
                   CStr(Convert.ToDateTime(dbread.GetValue(2))), _
                   dbread.GetValue(4).ToString, _
                   dbread.GetValue(3).ToString)
            Loop
            dbread.Close()
            dbconn.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Copies family members from tblfam1, keyed on profiles1. bdate1 must be non-null for
    ''' Convert.ToDateTime, and it is passed on as a culture-formatted string.
    ''' </summary>
    Sub loadfam1()

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test12ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn

            dbcmd.CommandText = "select name,relationship,bdate1 from tblfam1 where profiles1=@profile"
            dbcmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim r7 As String
            Dim dbread As SqlCeDataReader = dbcmd.ExecuteReader()
            Do While dbread.Read()
                r7 = "insert into tblfam1 (name,relationship,bdate1) values(@p0,@p1,@p2)"

                insertdata(r7, _
                  dbread.GetValue(0).ToString, _
                  Convert.ToString(dbread.GetValue(1).ToString), _
                  CStr(Convert.ToDateTime(dbread.GetValue(2))))
            Loop
            dbread.Close()
            dbconn.Close()
        End Using

    End Sub
    ''' <summary>
    ''' Runs a complete SQL statement, with no parameters, against the database named by
    ''' Test11ConnectionString. Errors are not rethrown: a message box shows the failing statement
    ''' and the error, and the caller carries on.
    ''' </summary>
    Sub insertdata(ByVal str1 As String)

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test11ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn


            dbcmd.CommandText = str1
            Try
                dbcmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(dbcmd.CommandText & vbCrLf & ex.Message.ToString())

            End Try

            dbconn.Close()
        End Using


    End Sub
    Private Sub insertdata(ByVal str1 As String, ByVal ParamArray values() As String)

        Using dbconn As New SqlCeConnection
            dbconn.ConnectionString = My.Settings.Test11ConnectionString
            dbconn.Open()
            Dim dbcmd As SqlCeCommand = New SqlCeCommand()
            dbcmd.Connection = dbconn

            dbcmd.CommandText = str1
            ' For example, three values bind as @p0, @p1 and @p2.
            For i As Integer = 0 To values.Length - 1
                dbcmd.Parameters.AddWithValue("@p" & i.ToString, If(values(i), ""))
            Next
            ' A failed insert shows a message box and is swallowed, so a load loop continues with
            ' its next row and the bad row is simply not copied.
            Try
                dbcmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(dbcmd.CommandText & vbCrLf & ex.Message.ToString())

            End Try

            dbconn.Close()
        End Using

    End Sub


End Class
