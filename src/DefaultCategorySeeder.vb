Partial Public Class DefaultCategorySeeder
    Sub adddefault1()
        ' Runs before this connection opens, so its work finishes before anything below starts.
        adddefault12()
        Using conn As New SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test11ConnectionString
            conn.Open()
            Dim comm As New SqlServerCe.SqlCeCommand

            comm.Connection = conn
            comm.CommandText = "insert into category1(category) values('Dining Out')"
            comm.ExecuteNonQuery()

            conn.Close()

        End Using

    End Sub
    ''' <summary>
    ''' Adds the default spending categories: those the default rules of
    ''' DatabaseSeeder.loaddefault1 use (adddefault1 adds 'Dining Out'), and 'Misc', which
    ''' RuleUpdater gives every transaction without a rule.
    ''' </summary>
    Sub adddefault12()
        Using conn As New SqlServerCe.SqlCeConnection
            conn.ConnectionString = My.Settings.Test11ConnectionString
            conn.Open()
            Dim comm As New SqlServerCe.SqlCeCommand
            comm.Connection = conn
            For Each category1 As String In New String() {"Grocery", "Gas", "Healthcare", "Shopping", "Misc"}
                comm.CommandText = "insert into category1(category) values(@p0)"
                comm.Parameters.Clear()
                comm.Parameters.AddWithValue("@p0", category1)
                comm.ExecuteNonQuery()
            Next
            conn.Close()
        End Using
    End Sub
End Class
