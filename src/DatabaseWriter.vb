''' <summary>
''' Reads and changes the stock-lot tables of the Test11 database. Each method opens its own
''' connection from My.Settings.Test11ConnectionString and closes it before returning. A held stock
''' is a securities1 lot with no sale date: the first loadtbl1 lists those names in a combo box, and
''' the second rebuilds sec1 from them, pricing each stock from the newest secdata1 row that
''' bsenseimport1 fills. sec1 is wholly replaced on each rebuild, so it is only as current as the
''' last call. insertdata1 runs whatever statement it is given, and deletecol1 removes one lot by
''' id.
''' </summary>
Public Class DatabaseWriter
    Public Sub loadtbl1(ByVal combobox1 As ComboBox)
        'list the stocks held (lots not sold) from securities1
        combobox1.Items.Clear()
        Using sqlconn1 As New SqlServerCe.SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlServerCe.SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            ' Distinct lists a stock with several open lots once, and rows with no stock name are
            ' left out.
            sqlcmd1.CommandText = "select distinct sec1 from securities1 where saledate1 is NULL and sec1 is not NULL order by sec1"
            Dim sqlrdr1 As SqlServerCe.SqlCeDataReader = sqlcmd1.ExecuteReader()
            While sqlrdr1.Read()
                combobox1.Items.Add(sqlrdr1.GetValue(0).ToString)
            End While
            sqlrdr1.Close()
            sqlconn1.Close()
        End Using
    End Sub
    Public Sub loadtbl1()
        'rebuild sec1: quantity held per stock (lots not sold) and its latest value in secdata1
        Using sqlconn1 As New SqlServerCe.SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlServerCe.SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            ' Every row is removed before the rebuild, so a stock whose lots are all sold drops
            ' out of sec1.
            sqlcmd1.CommandText = "delete from sec1"
            sqlcmd1.ExecuteNonQuery()
            ' Open lots are totalled per stock; for example, unsold lots of 10 and 5 shares give
            ' one row with 15.
            sqlcmd1.CommandText = "select sec1, sum(qty) from securities1 where saledate1 is NULL and sec1 is not NULL group by sec1 order by sec1"
            Dim sqlrdr1 As SqlServerCe.SqlCeDataReader = sqlcmd1.ExecuteReader()
            ' Names and totals are buffered so the reader can be closed before the same command
            ' runs the lookups and inserts for each stock.
            Dim names1 As New List(Of String)
            Dim qtys1 As New List(Of Object)
            While sqlrdr1.Read()
                names1.Add(sqlrdr1.GetValue(0).ToString)
                qtys1.Add(sqlrdr1.GetValue(1))
            End While
            sqlrdr1.Close()
            For i As Integer = 0 To names1.Count - 1
                ' The stock is found in secdata1 by its name or by its code; the latest date wins.
                Dim pv1 As Object = DBNull.Value
                ' The command is reused, so the parameter from the previous statement must be
                ' removed first.
                sqlcmd1.Parameters.Clear()
                sqlcmd1.CommandText = "select eod1 from secdata1 where sec1=@sec1 or code1=@sec1 order by date1 desc"
                sqlcmd1.Parameters.AddWithValue("@sec1", names1(i))
                sqlrdr1 = sqlcmd1.ExecuteReader()
                ' Only the first row is read, and the descending order makes it the close of the
                ' newest date. With no match pv1 stays DBNull, and the stock is stored with a null
                ' price, which calculators1.networth1 then leaves out of sum(pv1*qty).
                If sqlrdr1.Read() Then pv1 = sqlrdr1.GetValue(0)
                sqlrdr1.Close()
                sqlcmd1.Parameters.Clear()
                sqlcmd1.CommandText = "insert into sec1(sec1,qty,pv1) values(@sec1,@qty,@pv1)"
                sqlcmd1.Parameters.AddWithValue("@sec1", names1(i))
                sqlcmd1.Parameters.AddWithValue("@qty", qtys1(i))
                sqlcmd1.Parameters.AddWithValue("@pv1", pv1)
                sqlcmd1.ExecuteNonQuery()
            Next
            sqlconn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' The statement text runs as given, with no parameters, and the count of affected rows is
    ''' discarded.
    ''' </summary>
    Public Sub insertdata1(ByVal str1 As String)
        'run the sql statement sent by the calling subroutine on Test11
        Using sqlconn1 As New SqlServerCe.SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlServerCe.SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = str1
            sqlcmd1.ExecuteNonQuery()
            sqlconn1.Close()
        End Using
    End Sub
    ''' <summary>
    ''' An id that matches no row deletes nothing and raises no error.
    ''' </summary>
    Public Sub deletecol1(ByVal id As Integer)
        'delete a stock lot from securities1; id is the row to delete
        Using sqlconn1 As New SqlServerCe.SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlServerCe.SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = "delete from securities1 where id=@id"
            sqlcmd1.Parameters.AddWithValue("@id", id)
            sqlcmd1.ExecuteNonQuery()
            sqlconn1.Close()
        End Using
    End Sub
End Class
