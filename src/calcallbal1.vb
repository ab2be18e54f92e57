''' <summary>
''' Recomputes stored account balances from the TR1 transactions dated after each balance's last
''' update.
''' </summary>
Public Class calcallbal1
    Public texpense1 As Double
    Public tcredit1 As Double
    Public acctid1 As String

    ''' <summary>
    ''' Reads acctid1, so set it before calling. Leaves the credit and spending totals for that
    ''' account between the two dates in tcredit1 and texpense1.
    ''' </summary>
    Public Sub calc1(ByVal dt1 As Date, ByVal dt2 As Date)
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection
        Dim cmdd As System.Data.SqlServerCe.SqlCeCommand
        Dim drr As System.Data.SqlServerCe.SqlCeDataReader
        Dim ex As Exception
        texpense1 = 0.1
        tcredit1 = 0.1


        cn.ConnectionString = My.Settings.Test11ConnectionString
        cn.Open()
        cmdd = New System.Data.SqlServerCe.SqlCeCommand()
        cmdd.Connection = cn

        cmdd.CommandText = "Select round(sum(credit1),2) as credit FROM TR1 WHERE DATE BETWEEN @d1 and @d2 and accounts1=@acct"
        cmdd.Parameters.AddWithValue("@d1", CStr(dt1))
        cmdd.Parameters.AddWithValue("@d2", CStr(dt2))
        cmdd.Parameters.AddWithValue("@acct", If(acctid1, ""))
        drr = cmdd.ExecuteReader
        ' SUM yields NULL when no rows match. That becomes an empty string, fails conversion and
        ' falls into the Catch, which counts it as 0.
        While drr.Read()
            Try
                tcredit1 = Convert.ToDouble(drr.GetValue(0).ToString())
            Catch ex
                tcredit1 = 0
            End Try
        End While
        drr.Close()

        ' Reuses the @d1, @d2 and @acct parameters added for the credit query, so they must not be
        ' cleared in between.
        cmdd.CommandText = "Select round(sum(amount),2) as amount FROM TR1 WHERE DATE BETWEEN @d1 and @d2 and accounts1=@acct"
        drr = cmdd.ExecuteReader
        While drr.Read()
            Try
                texpense1 = Convert.ToDouble(drr.GetValue(0).ToString())
            Catch ex
                texpense1 = 0
            End Try
        End While
        drr.Close()

        cn.Close()
     
    End Sub

    Public Sub updateaccts()
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection
        Dim cmd As System.Data.SqlServerCe.SqlCeCommand
        Dim dr As System.Data.SqlServerCe.SqlCeDataReader
        Dim nbal As Double
        Dim query As String
        ' Read once, so every account is counted through the same day even across midnight.
        Dim yesterday As Date = Now().Date.AddDays(-1)

        cn.ConnectionString = My.Settings.Test11ConnectionString
        cn.Open()
        cmd = New System.Data.SqlServerCe.SqlCeCommand()
        cmd.Connection = cn
        cmd.CommandText = "Select name1,balance,date1 from tbalances1"
        dr = cmd.ExecuteReader
        
        While dr.Read()
            acctid1 = dr.GetValue(0).ToString()
            
            ' Starting the day after the stored date keeps transactions already counted in the
            ' balance from being added again. Counting ends with yesterday, and the balance is dated
            ' yesterday (a later stored date stays), so a transaction dated today that is entered
            ' later is still counted.
            calc1(dr.GetDateTime(2).AddDays(1), yesterday.AddDays(1).AddSeconds(-1))
            ' Example: stored 100 plus credits 50 minus spending 20 gives 130.
            nbal = Convert.ToDouble(dr.GetValue(1).ToString()) + tcredit1 - texpense1
            query = "update tbalances1 set balance=@p0,date1=@p1 where name1=@p2"
            insertdata1(query, CStr(nbal), CStr(If(dr.GetDateTime(2) > yesterday, dr.GetDateTime(2), yesterday)), dr.GetValue(0).ToString())
            
        End While
        dr.Close()
        cn.Close()
    End Sub
    Public Sub insertdata1(ByVal str1 As String)
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection
        Dim cmd As System.Data.SqlServerCe.SqlCeCommand
        cn.ConnectionString = My.Settings.Test11ConnectionString
        cn.Open()
        cmd = New System.Data.SqlServerCe.SqlCeCommand()
        cmd.Connection = cn

        cmd.CommandText = str1

        cmd.ExecuteNonQuery()

        cn.Close()
    End Sub
    Private Sub insertdata1(ByVal str1 As String, ByVal ParamArray values() As String)
        Dim cn As New System.Data.SqlServerCe.SqlCeConnection
        Dim cmd As System.Data.SqlServerCe.SqlCeCommand
        Dim i As Integer
        cn.ConnectionString = My.Settings.Test11ConnectionString
        cn.Open()
        cmd = New System.Data.SqlServerCe.SqlCeCommand()
        cmd.Connection = cn

        cmd.CommandText = str1
        ' Placeholders must be named @p0, @p1 and so on, in the same order as the values passed.
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), ""))
        Next

        cmd.ExecuteNonQuery()

        cn.Close()
    End Sub
End Class
