''' <summary>
''' Rewrites NULL values in the securities1 and tblfam1 tables of a SQL Server Compact database,
''' named by the Test11ConnectionString setting. Each method opens its own connection, reuses one
''' command for a fixed series of UPDATE statements, and then closes it, so no state is kept between
''' calls. checkshares1 and savefamily1 replace NULLs with '' or 0. loadsec1 and loadfamily1 turn
''' those values back into NULL, so the methods work in pairs.
''' </summary>
Public Class sharesclass1

    ''' <summary>
    ''' Replaces each NULL in nine securities1 columns with '' or 0. For example, a row with no buy
    ''' date ends with buydate1=''. The statements run one at a time with no transaction, so a
    ''' failure partway through leaves the earlier columns already changed.
    ''' </summary>
    Public Sub checkshares1()
        ' The Using block disposes of the connection even when an UPDATE throws. In that case
        ' db.Close() is skipped, but disposal still closes the connection.
        Using db As New SqlServerCe.SqlCeConnection
            db.ConnectionString = My.Settings.Test11ConnectionString
            db.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand
            cmd.Connection = db

            ' Each statement touches only the rows where its column is NULL, so a second run of
            ' this method changes nothing.
            cmd.CommandText = "update securities1 set sec1='' where sec1 is NULL"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set buy1=0 where buy1 is NULL"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set bcom1=0 where bcom1 is NULL"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set sale1=0 where sale1 is NULL"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set scom1=0 where scom1 is NULL"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set buydate1='' where buydate1 is NULL"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set saledate1='' where saledate1 is NULL"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set qty=0 where qty is NULL"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set comments='' where comments is NULL"
            cmd.ExecuteNonQuery()
            db.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Undoes checkshares1 after loading by turning '' and 0 back into NULL. A real zero in buy1,
    ''' bcom1, sale1, scom1 or qty is also turned into NULL.
    ''' </summary>
    Public Sub loadsec1()
        Using db As New SqlServerCe.SqlCeConnection
            db.ConnectionString = My.Settings.Test11ConnectionString
            db.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand
            cmd.Connection = db


            cmd.CommandText = "update securities1 set sec1=NULL where sec1=''"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set buy1=NULL where buy1=0"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set bcom1=NULL where bcom1=0"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set sale1=NULL where sale1=0"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set scom1=NULL where scom1=0"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set buydate1=NULL where buydate1=''"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set saledate1=NULL where saledate1=''"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set qty=NULL where qty=0"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update securities1 set comments=NULL where comments=''"
            cmd.ExecuteNonQuery()
            db.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Does the same for tblfam1 as checkshares1 does for securities1, filling NULL relationship
    ''' and bdate1 values with ''.
    ''' </summary>
    Public Sub savefamily1()
        Using db As New SqlServerCe.SqlCeConnection
            db.ConnectionString = My.Settings.Test11ConnectionString
            db.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand
            cmd.Connection = db

            cmd.CommandText = "update tblfam1 set relationship='' where relationship is NULL"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update tblfam1 set bdate1='' where bdate1 is NULL"
            cmd.ExecuteNonQuery()
            db.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Turns an empty bdate1 back into NULL, which reverses that column's change from savefamily1.
    ''' </summary>
    Public Sub loadfamily1()
        Using db As New SqlServerCe.SqlCeConnection
            db.ConnectionString = My.Settings.Test11ConnectionString
            db.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand
            cmd.Connection = db

            cmd.CommandText = "update tblfam1 set relationship='' where relationship is NULL"
            cmd.CommandText = "update tblfam1 set bdate1=NULL where bdate1=''"
            cmd.ExecuteNonQuery()
            db.Close()
        End Using
    End Sub

End Class
