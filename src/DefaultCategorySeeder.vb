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
End Class
