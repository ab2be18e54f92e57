''' <summary>
''' Runs SQL against the local SQL Server Compact database named by the Test11 connection setting:
''' insertdata executes caller-supplied statement text, and gettransall1 summarises one date's tr1
''' rows as text. Each method opens and closes its own connection, so calls share no state.
''' </summary>
Public Class calendar1

    Public Sub insertdata(ByVal str1 As String)

        Dim com As System.Data.SqlServerCe.SqlCeCommand
        Dim conn12 As New System.Data.SqlServerCe.SqlCeConnection
        conn12.ConnectionString = My.Settings.Test11ConnectionString
        conn12.Open()
        com = New System.Data.SqlServerCe.SqlCeCommand
        com.Connection = conn12
        com.CommandText = str1
        ' The text runs as given, without parameters.
        com.ExecuteNonQuery()
        conn12.Close()

    End Sub
    Public Function gettransall1(ByVal date1 As DateTime) As String
        Dim com As System.Data.SqlServerCe.SqlCeCommand
        Dim conn12 As New System.Data.SqlServerCe.SqlCeConnection
        conn12.ConnectionString = My.Settings.Test11ConnectionString
        conn12.Open()
        com = New System.Data.SqlServerCe.SqlCeCommand
        com.Connection = conn12
        com.CommandText = "Select payee,amount,credit1 from tr1 where date=@date1"
        ' The date is sent in its current-culture string form, so matches depend on how tr1 stores
        ' dates.
        com.Parameters.AddWithValue("@date1", CStr(date1))

        Dim dr As System.Data.SqlServerCe.SqlCeDataReader
        dr = com.ExecuteReader
        Dim str1 As String = Environment.NewLine
        Dim str2 As String
        Dim tot1 As Double
        tot1 = 0
        Dim tot2 As Double
        tot2 = 0
        Dim blf1 As Boolean
        blf1 = False
        Try
        While dr.Read = True
            str1 = str1 & dr.GetString(0) & ",(-" & dr.GetValue(1).ToString & ")," & dr.GetValue(2).ToString & Environment.NewLine & "_____" & Environment.NewLine
            tot1 = tot1 + Convert.ToDouble(dr.GetValue(1).ToString)
            tot2 = tot2 + Convert.ToDouble(dr.GetValue(2).ToString)
            blf1 = True

        End While
        Finally
            dr.Close()
            conn12.Close()
        End Try
        str2 = Environment.NewLine
        ' With no rows, the result is just two newlines.
        If blf1 = True Then

            str2 = "Total Expense " & tot1 & Environment.NewLine & "Total Credit " & tot2 & Environment.NewLine & "______" & Environment.NewLine

        End If
        str2 = str2 & str1
        Return str2
    End Function
End Class
