Imports System.Data.SqlServerCe
''' <summary>
''' Copies one profile's data from the database behind Test12ConnectionString into the one behind
''' Test11ConnectionString, and manages profile logins in the first. Each load method follows one
''' pattern: empty the target table through insertdata, rewrite NULLs in the source table where
''' conversions need it, read the rows whose profile column matches My.Settings.profile, and write
''' each row to the target through insertrow. Some loaders call others when done, so LoadTaxRates
''' also brings in family, securities, friends, friend transactions, assets, asset transactions and
''' balances, and loadrules1 also brings in essentials.
''' </summary>
Public Class profilesall11
    ''' <summary>
    ''' Returns True when at least one tblprofilesall1 row has profiles1 equal to login1 and a
    ''' password column equal to password1. The password test is VB string equality, which is exact
    ''' and case-sensitive under the default binary compare. No matching row leaves the result
    ''' False.
    ''' </summary>
    Function checkprofile(ByVal login1 As String, ByVal password1 As String) As Boolean
        Dim Check_login As Boolean = False
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "select profiles1, password from tblprofilesall1 where profiles1=@login"
            ' A Nothing login is sent as an empty string, so the parameter always has a value; the
            ' same guard is used on each @profile parameter in this class.
            cmd.Parameters.AddWithValue("@login", If(login1, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()

                ' Column 1 is the password, and GetString needs it to be non-null text. Several
                ' rows with the same login are all checked, and any one match is enough.
                If rdr.GetString(1) = password1 Then
                    Check_login = True
                End If

            Loop
            rdr.Close()
            conn.Close()
            ' The login becomes the current profile whether or not the password matched; the load
            ' methods filter on My.Settings.profile.
            My.Settings.profile = login1

        End Using
        Return Check_login

    End Function
    ''' <summary>
    ''' Creates a profile row only if no row with the same login exists. Returns True when it
    ''' inserted one and False when the login was already taken. The lookup and the insert share one
    ''' connection and one command object.
    ''' </summary>
    Function insertdata1(ByVal login1 As String, ByVal password1 As String) As Boolean
        Dim isNewProfile As Boolean = True
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "select profiles1, password from tblprofilesall1 where profiles1=@login"
            cmd.Parameters.AddWithValue("@login", If(login1, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()

                ' The login is compared again in code with exact, case-sensitive equality; any
                ' such row marks the profile as existing.
                If rdr.GetString(0) = login1 Then
                    isNewProfile = False
                End If

            Loop
            ' The reader is closed before the same command is executed again for the insert.
            rdr.Close()
            If isNewProfile Then
                With cmd
                    .CommandText = "insert into tblprofilesall1 (profiles1,password) values(@login,@password)"
                End With
                ' The @login parameter added for the lookup is still in the command's collection,
                ' so only @password needs adding. Example: insertdata1("u1", "x") with no existing
                ' u1 row inserts ("u1", "x") and returns True; a second identical call inserts
                ' nothing and returns False.
                cmd.Parameters.AddWithValue("@password", If(password1, ""))
                cmd.ExecuteNonQuery()
            End If
            conn.Close()

        End Using
        Return isNewProfile

    End Function
    ''' <summary>
    ''' Refreshes the target tr1 table with the current profile's transactions: the target is
    ''' emptied first, then each matching source row is copied one at a time.
    ''' </summary>
    Sub loadtr1(ByVal login1 As String)
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            ' The Delete runs through insertdata on the Test11 connection, so it clears the target
            ' copy of tr1, not the source table that conn reads.
            Dim sqlquery As String = "Delete from tr1"
            insertdata(sqlquery)
            cmd = New SqlCeCommand
            cmd.Connection = conn


            ' These updates run on the source connection without a profile filter, so they
            ' permanently rewrite NULLs to '' or 0 in the source tr1 for every profile, giving the
            ' conversions in the copy loop text or a number instead of DBNull.
            cmd.CommandText = "UPDATE tr1 SET description = '' WHERE (description Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr1 SET category = '' WHERE (category Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr1 SET links = '' WHERE (links Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr1 SET description = '' WHERE (description Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr1 SET essentials1 = '' WHERE (essentials1 Is NULL)"
            cmd.ExecuteNonQuery()

            ' Example: a NULL amount becomes 0, reads back as "0" through ToString, and
            ' Convert.ToDecimal turns that into 0; without this update ToString would give "" and
            ' Convert.ToDecimal would throw a FormatException.
            cmd.CommandText = "UPDATE tr1 SET amount = 0 WHERE (amount Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr1 SET credit1 = 0 WHERE (credit1 Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "select payee, date, description,category,amount,credit1 from tr1 where profiles1='" & My.Settings.profile & "'"
            cmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1 from tr1 where profiles1='" & My.Settings.profile & "'"
            cmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links from tr1 where profiles1='" & My.Settings.profile & "'"
            cmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1 from tr1 where profiles1='" & My.Settings.profile & "'"
            'Load tr1 

            cmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1 from tr1 where profiles1='" & My.Settings.profile & "'"
            ' The profile is bound as a parameter and matched against the profile column; the
            ' reader returns eleven columns in the order the insert below expects.
            cmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1,date1,fitid from tr1 where profile=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))

            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                ' Values follow the column list position by position, because insertrow binds them
                ' as @p0 to @p10. date goes through Convert.ToDateTime and date1 through
                ' GetDateTime, and neither is normalized above, so both must be non-null in the
                ' source; text columns use ToString, which turns a DBNull into an empty string.
                insertrow("tr1", "payee,date,description,category,amount,credit1,essentials1,links,accounts1,date1,fitid", rdr.GetValue(0).ToString, Convert.ToDateTime(rdr.GetValue(1)), rdr.GetValue(2).ToString, rdr.GetValue(3).ToString, Convert.ToDecimal(rdr.GetValue(4).ToString), Convert.ToDecimal(rdr.GetValue(5)), rdr.GetValue(6).ToString, rdr.GetValue(7).ToString, rdr.GetValue(8).ToString, rdr.GetDateTime(9), rdr.GetValue(10).ToString)
            Loop

            rdr.Close()

            conn.Close()

        End Using

    End Sub
    ''' <summary>
    ''' Same copy pattern as loadtr1, applied to the tr11 table and carrying eight columns, payee
    ''' through links.
    ''' </summary>
    Sub loadtr11(ByVal login1 As String)
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from tr11"
            insertdata(sqlquery)
            cmd = New SqlCeCommand
            cmd.Connection = conn


            cmd.CommandText = "UPDATE tr11 SET description = '' WHERE (description Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr11 SET category = '' WHERE (category Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr11 SET links = '' WHERE (links Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr11 SET description = '' WHERE (description Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr11 SET essentials1 = '' WHERE (essentials1 Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr11 SET amount = 0 WHERE (amount Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "UPDATE tr11 SET credit1 = 0 WHERE (credit1 Is NULL)"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "select payee, date, description,category,amount,credit1 from tr11 where profiles1='" & My.Settings.profile & "'"
            cmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1 from tr11 where profiles1='" & My.Settings.profile & "'"
            cmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links from tr11 where profiles1=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))


            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                ' Values are bound positionally as @p0 to @p7, and amount is converted through its
                ' string form as in loadtr1.
                insertrow("tr11", "payee,date,description,category,amount,credit1,essentials1,link", rdr.GetValue(0).ToString, Convert.ToDateTime(rdr.GetValue(1)), rdr.GetValue(2).ToString, rdr.GetValue(3).ToString, Convert.ToDecimal(rdr.GetValue(4).ToString), Convert.ToDecimal(rdr.GetValue(5)), rdr.GetValue(6).ToString, rdr.GetValue(7).ToString)
            Loop

            rdr.Close()

            conn.Close()

        End Using

    End Sub
    ''' <summary>
    ''' Copies the current profile's categories and budgets; NULL budgets in the source are first
    ''' set to 0 so the decimal conversion through ToString succeeds.
    ''' </summary>
    Sub loadcategory1(ByVal login1 As String)
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from category1"
            insertdata(sqlquery)
            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "UPDATE category1 SET budget = 0 WHERE (budget Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "select category,budget from category1 where profile=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                insertrow("category1", "category,budget", rdr.GetValue(0).ToString, Convert.ToDecimal(rdr.GetValue(1).ToString))
            Loop

            rdr.Close()

            conn.Close()

        End Using

    End Sub
    ''' <summary>
    ''' Copies the current profile's payee-to-category rules, then refreshes essentials1 through
    ''' loadessentials1 after this connection has been disposed.
    ''' </summary>
    Sub loadrules1(ByVal login1 As String)
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from rules1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "select payee,category from rules1 where profile=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                ' GetString is used for both columns and no NULL rewrite runs for this table, so
                ' source rows are expected to hold non-null payee and category.
                insertrow("rules1", "payee, category", rdr.GetString(0), rdr.GetString(1))
            Loop

            rdr.Close()

            conn.Close()

        End Using
        loadessentials1()

    End Sub
    ''' <summary>
    ''' Copies the current profile's payee and category pairs from essentials1, with the same
    ''' non-null text expectation as loadrules1. It reads My.Settings.profile directly and takes no
    ''' login.
    ''' </summary>
    Sub loadessentials1()
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from essentials1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "select payee,category from essentials1 where profile=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                insertrow("essentials1", "payee, category", rdr.GetString(0), rdr.GetString(1))
            Loop

            rdr.Close()

            conn.Close()

        End Using
    End Sub
    ''' <summary>
    ''' Copies taxp1 and short1 for the current profile. NULL short1 values are rewritten to '' in
    ''' the source so GetString(1) can read them; taxp1 gets no such step.
    ''' </summary>
    Sub loadtax1(ByVal login1 As String)
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from tax"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "UPDATE tax SET short1 = '' WHERE (short1 Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "select taxp1,short1 from tax where profile=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                insertrow("tax", "taxp1,short1", rdr.GetString(0), rdr.GetString(1))
            Loop

            rdr.Close()

            conn.Close()

        End Using
    End Sub
    ''' <summary>
    ''' Copies the tax1 payee and tax pairs, then starts the chained loads: loadfam1 runs first and
    ''' itself triggers securities, friends, friend transactions, assets and asset transactions, and
    ''' loadbalances1 runs only after all of those return.
    ''' </summary>
    Sub LoadTaxRates(ByVal login1 As String)
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from tax1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "select payee,tax from tax1 where profile=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                insertrow("tax1", "payee,tax", rdr.GetString(0), rdr.GetString(1))
            Loop

            rdr.Close()

            conn.Close()

        End Using
        loadfam1()
        loadbalances1()

    End Sub
    ''' <summary>
    ''' Copies account balances for the current profile.
    ''' </summary>
    Sub loadbalances1()
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from tbalances1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "select acctid,balance,date1,type1,name1 from tbalances1 where profile=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            ' The query returns type1 at index 3 and name1 at index 4, but the insert lists name1
            ' before type1, so the row is passed as indexes 0, 1, 2, 4, 3 to keep each value under
            ' its own column.
            Do While rdr.Read()
                'acctid,balance,date1,name1,type1
                insertrow("tbalances1", "acctid,balance,date1,name1,type1", rdr.GetValue(0).ToString, Convert.ToDecimal(rdr.GetValue(1).ToString), Convert.ToDateTime(rdr.GetValue(2)), rdr.GetValue(4).ToString, rdr.GetValue(3).ToString)
            Loop

            rdr.Close()

            conn.Close()

        End Using
    End Sub
    ''' <summary>
    ''' Copies family members for the current profile, then runs loadsh1, loadfriends1 and
    ''' loadfriendstr1 in that order; loadfriendstr1 in turn runs the asset loads.
    ''' </summary>
    Sub loadfam1()
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from tblfam1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "select name,relationship,bdate1 from tblfam1 where profiles1=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                ' bdate1 goes through Convert.ToDateTime, so it must be non-null in the source;
                ' name and relationship become "" when NULL through ToString.
                insertrow("tblfam1", "name,relationship,bdate1", rdr.GetValue(0).ToString, Convert.ToString(rdr.GetValue(1).ToString), Convert.ToDateTime(rdr.GetValue(2)))
            Loop

            rdr.Close()

            conn.Close()

        End Using
        loadsh1()
        loadfriends1()
        loadfriendstr1()
    End Sub
    ''' <summary>
    ''' Copies securities holdings. NULL amounts and dates in the source are replaced with 0 or ''
    ''' so each conversion in the copy loop gets a value, and after the copy the same placeholders
    ''' in the target are turned back into NULL.
    ''' </summary>
    Sub loadsh1()
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from securities1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "UPDATE securities1 SET comments = '' WHERE (comments Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE securities1 SET buy1 = 0 WHERE (buy1 Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE securities1 SET bcom1 = 0 WHERE (bcom1 Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE securities1 SET sale1 = 0 WHERE (sale1 Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE securities1 SET scom1 = 0 WHERE (scom1 Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE securities1 SET buydate1 = '' WHERE (buydate1 Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE securities1 SET saledate1 = '' WHERE (saledate1 Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "select payee, date, description,category,amount,credit1,essentials1,links,accounts1,date1,fitid from tr1"

            cmd.CommandText = ""


            cmd.CommandText = "Select id,sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty from securities1 where profile=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            ' Column 0 (id) is selected but not passed on: the insert takes the nine values from
            ' index 1 onward, matching sec1 through qty.
            Do While rdr.Read()
                'id,sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty


                insertrow("securities1", "sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty", rdr.GetValue(1).ToString, Convert.ToDouble(rdr.GetValue(2)), Convert.ToDouble(rdr.GetValue(3)), Convert.ToDouble(rdr.GetValue(4)), Convert.ToDouble(rdr.GetValue(5)), Convert.ToDateTime(rdr.GetValue(6)), Convert.ToDateTime(rdr.GetValue(7)), rdr.GetValue(8).ToString, Convert.ToInt32(rdr.GetValue(9)))
            Loop

            rdr.Close()
            ' These run on the target through insertdata and undo the placeholders, so a buy1 of 0
            ' becomes NULL again. A security whose real buy1 is 0 also ends up NULL in the target,
            ' because the two cases can no longer be told apart.
            sqlquery = "UPDATE securities1 SET buy1 = NULL WHERE (buy1=0)"
            insertdata(sqlquery)

            sqlquery = "UPDATE securities1 SET sale1 = NULL WHERE (sale1=0)"
            insertdata(sqlquery)

            sqlquery = "UPDATE securities1 SET bcom1 = NULL WHERE (bcom1=0)"
            insertdata(sqlquery)

            sqlquery = "UPDATE securities1 SET scom1 = NULL WHERE (scom1=0)"
            insertdata(sqlquery)

            sqlquery = "UPDATE securities1 SET buydate1 = NULL WHERE (buydate1='')"
            insertdata(sqlquery)

            sqlquery = "UPDATE securities1 SET saledate1 = NULL WHERE (saledate1='')"
            insertdata(sqlquery)
            conn.Close()

        End Using
    End Sub
    ''' <summary>
    ''' Copies friends' names and emails for the current profile.
    ''' </summary>
    Sub loadfriends1()
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from friendsall1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "UPDATE friendsall1 SET name = '' WHERE (name Is NULL)"
            cmd.CommandText = "UPDATE friendsall1 SET email = '' WHERE (email Is NULL)"
            cmd.CommandText = "select name,email from friendsall1 where profiles1=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                ' Convert.ToString on a DBNull and DBNull's own ToString both yield an empty
                ' string, so NULL names or emails are copied as "".
                insertrow("friendsall1", "name,email", Convert.ToString(rdr.GetValue(0)), rdr.GetValue(1).ToString)
            Loop

            rdr.Close()

            conn.Close()

        End Using
    End Sub
    ''' <summary>
    ''' Copies transactions shared with friends, after setting NULL payee, amount and credit1 in the
    ''' source to '' or 0, then hands off to loadassets1.
    ''' </summary>
    Sub loadfriendstr1()
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from friendstr1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "UPDATE friendstr1 SET payee = '' WHERE (payee Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE friendstr1 SET amount = 0 WHERE (amount Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "UPDATE friendstr1 SET credit1 = 0 WHERE (credit1 Is NULL)"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "select payee,date,amount,credit1 from friendstr1"
            cmd.CommandText = "select payee,date,amount,credit1,description from friendstr1 where profiles1=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                ' payee is read with GetString, which works for formerly NULL payees because of
                ' the update above; date has no such step and must be non-null for
                ' Convert.ToDateTime. description uses ToString, so a NULL becomes "".
                insertrow("friendstr1", "payee,date,amount,credit1,description", rdr.GetString(0), Convert.ToDateTime(rdr.GetValue(1)), Convert.ToDouble(rdr.GetValue(2)), Convert.ToDouble(rdr.GetValue(3)), rdr.GetValue(4).ToString)
            Loop

            rdr.Close()

            conn.Close()

        End Using
        loadassets1()
    End Sub
    ''' <summary>
    ''' Copies asset names, descriptions and types for the current profile, all through ToString so
    ''' NULLs become empty strings, then calls loadassetstr1.
    ''' </summary>
    Sub loadassets1()
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from tblassets1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "UPDATE tblassets1 SET description = '' WHERE (budget Is NULL)"
            cmd.CommandText = "select name1,description,type1 from tblassets1 where profiles1=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                insertrow("tblassets1", "name1,description,type1", rdr.GetValue(0).ToString, rdr.GetValue(1).ToString, rdr.GetValue(2).ToString)
            Loop

            rdr.Close()

            conn.Close()

        End Using
        loadassetstr1()
    End Sub
    ''' <summary>
    ''' Copies the transactions recorded against each asset for the current profile.
    ''' </summary>
    Sub loadassetstr1()
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test12ConnectionString
            conn.Open()
            Dim cmd As SqlCeCommand
            Dim sqlquery As String = "Delete from tblassetstr1"
            insertdata(sqlquery)

            cmd = New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = "UPDATE tblassets1 SET description = '' WHERE (budget Is NULL)"
            cmd.CommandText = "select assetname1,payee,date,amount,credit1 from tblassetstr1 where profiles1=@profile"
            cmd.Parameters.AddWithValue("@profile", If(My.Settings.profile, ""))
            Dim rdr As SqlCeDataReader
            rdr = cmd.ExecuteReader()
            Do While rdr.Read()
                insertrow("tblassetstr1", "assetname1,payee,date,amount,credit1", rdr.GetValue(0).ToString, rdr.GetValue(1).ToString, Convert.ToDateTime(rdr.GetValue(2)), Convert.ToDouble(rdr.GetValue(3)), Convert.ToDouble(rdr.GetValue(4)))
            Loop

            rdr.Close()

            conn.Close()

        End Using
    End Sub
    ''' <summary>
    ''' Runs one SQL statement against the Test11 database, the copy target, on its own short-lived
    ''' connection. Errors are caught and shown in a message box with the failing statement and are
    ''' not rethrown, so the caller carries on; if the Delete at the start of a load fails, the old
    ''' target rows stay and the newly copied rows are added next to them.
    ''' </summary>
    Sub insertdata(ByVal str1 As String)
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test11ConnectionString

            conn.Open()
            Dim cmd As New SqlCeCommand
            cmd.Connection = conn
            cmd.CommandText = str1

            Try
                cmd.ExecuteNonQuery()


            Catch ex As System.Exception

                MsgBox(cmd.CommandText & vbCrLf & ex.Message.ToString())

            End Try
            conn.Close()
        End Using
    End Sub
    ''' <summary>
    ''' Inserts one row into table1 in the Test11 database, binding each value as a parameter.
    ''' columns1 must list exactly as many columns as values1 holds, in the same order, since values
    ''' are matched to columns by position only.
    ''' </summary>
    Private Sub insertrow(ByVal table1 As String, ByVal columns1 As String, ByVal ParamArray values1 As Object())
        Dim names1(values1.Length - 1) As String
        For i As Integer = 0 To values1.Length - 1
            ' Example: three values give @p0, @p1, @p2; a call with table "tax" and columns
            ' "taxp1,short1" builds insert into tax (taxp1,short1) values(@p0,@p1).
            names1(i) = "@p" & i
        Next
        Using conn As New System.Data.SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test11ConnectionString

            conn.Open()
            Dim cmd As New SqlCeCommand
            cmd.Connection = conn
            ' Table and column names are joined into the statement text because parameters can
            ' only carry values; only the values go through parameters.
            cmd.CommandText = "insert into " & table1 & " (" & columns1 & ") values(" & String.Join(",", names1) & ")"
            For i As Integer = 0 To values1.Length - 1
                ' AddWithValue infers each parameter's type from the runtime value, which is why
                ' callers convert to DateTime, Decimal, Double or Int32 before passing values in.
                cmd.Parameters.AddWithValue(names1(i), values1(i))
            Next

            Try
                cmd.ExecuteNonQuery()

            Catch ex As System.Exception

                ' As in insertdata, a failed insert is reported and skipped, so the caller's copy
                ' loop goes on with the next row.
                MsgBox(cmd.CommandText & vbCrLf & ex.Message.ToString())

            End Try
            conn.Close()
        End Using
    End Sub

End Class
