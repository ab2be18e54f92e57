' Rebuilds two lookup tables from the transactions in tr1. rules1 gets each distinct payee and
' non-empty category pair, and tax1 gets each distinct payee and non-empty description pair. Both
' methods follow the same steps: empty the target table, read the distinct pairs on one
' connection, and insert each pair through a second connection while the reader is still open. The
' two methods share no state and can run in either order.
Imports System.Data.SqlServerCe
Public Class changetax1
#Region "Load Tax Rules into rules1 tables"
    Public Sub loadtrrules1()
        Dim errcount As Integer = 0

        Dim myConn As New SqlCeConnection
        myConn.ConnectionString = My.Settings.Test11ConnectionString
        myConn.Open()

        Dim MyCmd As New SqlCeCommand
        MyCmd.Connection = myConn

        Dim Myconn1 As New SqlCeConnection
        Myconn1.ConnectionString = My.Settings.Test11ConnectionString
        Myconn1.Open()

        Dim Mycmd1 As New SqlCeCommand
        Mycmd1.Connection = Myconn1

        Mycmd1.CommandText = "update tr1 set category=''"
        Mycmd1.CommandText = "delete from rules1"

        ' Emptying rules1 first makes each call rebuild it from scratch, so running it again never
        ' stacks duplicate pairs.
        Mycmd1.ExecuteNonQuery()

        MyCmd.CommandText = ""
        MyCmd.CommandText = "Select distinct payee, category from tr1 where category is not null and category <> ''"

        ' The open reader occupies myConn until it is closed, which is why the inserts go through
        ' Myconn1.
        Dim mydatareader2 As SqlCeDataReader = MyCmd.ExecuteReader()

        ' DISTINCT works on the pair, so a payee filed under two categories gives two rows; for
        ' example (Shop, Food) and (Shop, Fuel) both land in rules1.
        Do While mydatareader2.Read
            Try
                Mycmd1.CommandText = "Insert into rules1 (payee,category) values(@payee,@category)"
                Mycmd1.Parameters.Clear()
                Mycmd1.Parameters.AddWithValue("@payee", mydatareader2.GetValue(0).ToString)
                Mycmd1.Parameters.AddWithValue("@category", mydatareader2.GetValue(1).ToString)
                Mycmd1.ExecuteNonQuery()
            Catch ex As Exception
                errcount = errcount + 1
            End Try
        Loop


        mydatareader2.Close()
        myConn.Close()
        Myconn1.Close()
    End Sub
#End Region
#Region "Loading data stored in description column into tax1 table"
    Public Sub loadtrtax1()
        Dim errcount As Integer = 0

        Dim myConn As New SqlCeConnection
        myConn.ConnectionString = My.Settings.Test11ConnectionString
        myConn.Open()

        Dim MyCmd As New SqlCeCommand
        MyCmd.Connection = myConn

        Dim Myconn1 As New SqlCeConnection
        Myconn1.ConnectionString = My.Settings.Test11ConnectionString
        Myconn1.Open()

        Dim Mycmd1 As New SqlCeCommand
        Mycmd1.Connection = Myconn1

        Mycmd1.CommandText = "update tr1 set category=''"
        Mycmd1.CommandText = "delete from tax1"

        Mycmd1.ExecuteNonQuery()

        MyCmd.CommandText = ""
        MyCmd.CommandText = "Select distinct payee, description from tr1 where description is not null and description <> ''"

        Dim mydatareader2 As SqlCeDataReader = MyCmd.ExecuteReader()

        Do While mydatareader2.Read
            Try
                Mycmd1.CommandText = "Insert into tax1 (payee,tax) values(@payee,@tax)"
                Mycmd1.Parameters.Clear()
                Mycmd1.Parameters.AddWithValue("@payee", mydatareader2.GetValue(0).ToString)
                Mycmd1.Parameters.AddWithValue("@tax", mydatareader2.GetValue(1).ToString)
                Mycmd1.ExecuteNonQuery()
            Catch ex As Exception
                ' As in loadtrrules1, a failed insert is counted and the loop moves on to the next
                ' pair.
                errcount = errcount + 1
            End Try
        Loop


        mydatareader2.Close()
        myConn.Close()
        Myconn1.Close()
    End Sub
#End Region
End Class
