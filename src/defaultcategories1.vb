' Fills the category of transaction rows in tr1 and tr11 by matching each row's payee against rule
' rows in trules1, and rebuilds rules1 from the categories already in tr1. updateall handles tr1
' and then calls update1 for tr11, so one call covers both tables. Each method opens two
' connections to the Test11 database: a reader streams source rows on one while the other runs the
' update or insert for each row.
Imports System.Data.SqlServerCe

Public Class defaultcategories1
    Sub updateall()



        Dim cnt1 As New SqlCeConnection
        cnt1.ConnectionString = My.Settings.Test11ConnectionString
        cnt1.Open()


        Dim cmd1 As New SqlCeCommand
        cmd1.Connection = cnt1
        Dim cmd2 As New SqlCeCommand
        Dim cnt2 As New SqlCeConnection
        cnt2.ConnectionString = My.Settings.Test11ConnectionString
        cnt2.Open()
        cmd2.Connection = cnt2
        'delete existing category data .....

        cmd2.CommandText = "update tr1 set category=''"
        ' Blanking every category first lets the rule pass start from scratch, because each rule
        ' update fills only rows whose category is still empty; without it, rows categorised in an
        ' earlier run would keep their old value.
        cmd2.ExecuteNonQuery()
        cmd2.CommandText = "update tr1 set description=''"


        cmd2.CommandText = "update tr1 set essentials1=''"


        'update category from rules by matching payee
        cmd1.CommandText = "Select payee,category from trules1"

        ' Ordering by id decides which rule wins when several match one payee, since a row that
        ' already has a category fails the category = '' test for later rules. With rule 1 'Shell'
        ' to Fuel and rule 2 'Oil' to Cooking, payee 'Shell Oil 12' ends up as Fuel.
        cmd1.CommandText = "Select payee,category from trules1 order by id"


        Dim rd2 As SqlCeDataReader = cmd1.ExecuteReader
        Do While rd2.Read
            cmd2.CommandText = "update tr1 set category=@category where payee like @payee and category = ''"
            cmd2.Parameters.Clear()
            cmd2.Parameters.AddWithValue("@category", rd2.GetString(1))
            ' Wrapping the rule payee in % turns it into a substring match, so 'Shell' matches
            ' 'Shell Oil 12'; a % or _ inside a stored payee also acts as a wildcard.
            cmd2.Parameters.AddWithValue("@payee", "%" & rd2.GetString(0) & "%")
            ' A failing update is swallowed so the remaining rules are still applied.
            Try
                cmd2.ExecuteNonQuery()
            Catch ex As Exception

            End Try

        Loop
        rd2.Close()

        cmd1.CommandText = "Select payee,tax from tax1"
        rd2 = cmd1.ExecuteReader
        Do While rd2.Read
            cmd2.CommandText = "update tr1 set description='" & Trim(rd2.GetString(1)) & "' where payee like '%" & Trim(rd2.GetString(0)) & "%'"

        Loop
        rd2.Close()

        cmd1.CommandText = "Select payee,category from essentials1"
        rd2 = cmd1.ExecuteReader
        Do While rd2.Read
            cmd2.CommandText = "update tr1 set essentials1='" & Trim(rd2.GetString(1)) & "' where payee='" & Trim(rd2.GetString(0)) & "'"

        Loop
        rd2.Close()
        cnt1.Close()
        cnt2.Close()
        Call update1()

    End Sub
    ''' <summary>
    ''' Repeats the category pass for tr11 but trims both rule fields first, so rule payee ' Shell '
    ''' gives the pattern '%Shell%' here and '% Shell %' in updateall. Rules are read without ORDER
    ''' BY, so which of several matching rules wins is not fixed.
    ''' </summary>
    Sub update1()



        Dim cnt1 As New SqlCeConnection
        cnt1.ConnectionString = My.Settings.Test11ConnectionString
        cnt1.Open()


        Dim cmd1 As New SqlCeCommand
        cmd1.Connection = cnt1
        Dim cmd2 As New SqlCeCommand
        Dim cnt2 As New SqlCeConnection
        cnt2.ConnectionString = My.Settings.Test11ConnectionString
        cnt2.Open()
        cmd2.Connection = cnt2

        cmd2.CommandText = "update tr11 set category=''"
        cmd2.ExecuteNonQuery()


        cmd2.CommandText = "update tr11 set description=''"


        cmd2.CommandText = "update tr11 set essentials1=''"


        'update category from rules by matching payee
        cmd1.CommandText = "Select payee,category from trules1"

        Dim rd2 As SqlCeDataReader = cmd1.ExecuteReader
        Do While rd2.Read

            cmd2.CommandText = "update tr11 set category=@category where payee like @payee and category=''"
            cmd2.Parameters.Clear()
            cmd2.Parameters.AddWithValue("@category", Trim(rd2.GetString(1)))
            cmd2.Parameters.AddWithValue("@payee", "%" & Trim(rd2.GetString(0)) & "%")
            Try
                cmd2.ExecuteNonQuery()
            Catch ex As Exception

            End Try

        Loop
        rd2.Close()

        cmd1.CommandText = "Select payee,tax from tax1"
        rd2 = cmd1.ExecuteReader
        Do While rd2.Read
            cmd2.CommandText = "update tr11 set description='" & Trim(rd2.GetString(1)) & "' where payee like '%" & Trim(rd2.GetString(0)) & "%'"
        Loop
        rd2.Close()

        cmd1.CommandText = "Select payee,category from essentials1"
        rd2 = cmd1.ExecuteReader
        Do While rd2.Read
            cmd2.CommandText = "update tr11 set essentials1='" & Trim(rd2.GetString(1)) & "' where payee='" & Trim(rd2.GetString(0)) & "'"
        Loop
        rd2.Close()
        cnt1.Close()
        cnt2.Close()

    End Sub
    ''' <summary>
    ''' Rebuilds rules1 from tr1: all rows of rules1 are deleted, then each distinct payee and
    ''' category pair with a non-empty category is inserted. A payee used with two categories yields
    ''' two pairs, and any insert that throws, for example one rejected by a constraint on rules1,
    ''' is counted in duplicate while the loop moves on.
    ''' </summary>
    Sub loadtrrules1()

        Dim cnt1 As SqlCeConnection
        Dim cnt2 As SqlCeConnection
        Dim cmd1 As SqlCeCommand
        Dim cmd2 As SqlCeCommand
        Dim rd2 As SqlCeDataReader

        Dim duplicate As Integer = 0


        cnt1 = New SqlCeConnection
        cnt1.ConnectionString = My.Settings.Test11ConnectionString
        cnt1.Open()
        cmd1 = New SqlCeCommand
        cmd1.Connection = cnt1


        cnt2 = New SqlCeConnection
        cnt2.ConnectionString = My.Settings.Test11ConnectionString
        cnt2.Open()
        cmd2 = New SqlCeCommand
        cmd2.Connection = cnt2
        cmd2.CommandText = "update tr1 set category=''"


        cmd2.CommandText = "delete from rules1"
        cmd2.ExecuteNonQuery()

        cmd1.CommandText = ""
        cmd1.CommandText = "Select distinct payee, category from tr1 where category is not null and category <> ''"
        rd2 = cmd1.ExecuteReader
        Do While rd2.Read
            Try
                cmd2.CommandText = "Insert into rules1 (payee,category) values(@payee,@category)"
                cmd2.Parameters.Clear()
                ' GetValue(...).ToString turns a null payee into an empty string instead of
                ' throwing as GetString would.
                cmd2.Parameters.AddWithValue("@payee", rd2.GetValue(0).ToString)
                cmd2.Parameters.AddWithValue("@category", rd2.GetValue(1).ToString)
                cmd2.ExecuteNonQuery()
            Catch ex As Exception
                duplicate = duplicate + 1


            End Try


        Loop
        rd2.Close()
        cnt1.Close()
        cnt2.Close()
        If duplicate > 0 Then
        End If

    End Sub

End Class
