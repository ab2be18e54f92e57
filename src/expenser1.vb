' Fills a combo box with distinct names and rebuilds a temporary report table from expense rows.
' loadreports clears temptblerep1, reads tblexrep1 joined to tr1 for one report, and copies each
' row through the parameterized insertdata1 overload. Every method opens its own connection from
' the same settings string.
Imports System.Data.SqlServerCe
Imports Ionic.Zip
Public Class expenser1
Sub loadcombo1(ByVal combobox1 As ComboBox)
Using con = New SqlCeConnection
con.ConnectionString = My.Settings.Test11ConnectionString
con.Open()
Dim cmd = New SqlCeCommand
cmd.Connection = con
cmd.CommandText = "Select distinct name1 from tbletr1"
Dim dr As SqlCeDataReader = cmd.ExecuteReader()
While dr.Read()
' Items are appended without clearing the box first, so calling this again lists each name twice.
combobox1.Items.Add(dr.GetValue(0).ToString())
End While
dr.Close()
con.Close()
End Using
End Sub
Sub loadreports(ByVal report1 As String)
Using con = New SqlCeConnection
con.ConnectionString = My.Settings.Test11ConnectionString
con.Open()
Dim cmd = New SqlCeCommand
cmd.Connection = con
' Clearing first means the table holds only the most recently loaded report.
cmd.CommandText = "Delete from temptblerep1"
cmd.ExecuteNonQuery()
cmd.CommandText = "Select tblexrep1.etr1 as Report,tr1.payee as Vendor,tr1.category as Category,tr1.date as Date,tr1.amount as Expense,tr1.credit1 as Credit from tblexrep1 INNER JOIN tr1 on tblexrep1.trid1=tr1.id"
cmd.CommandText = "Select tblexrep1.etr1 as Report,tr1.payee as Vendor,tr1.category as Category,tr1.date as Date,tr1.amount as Expense,tr1.credit1 as Credit from tblexrep1 INNER JOIN tr1 on tblexrep1.trid1=tr1.id where tblexrep1.etr1=@report1"
' A Nothing report becomes an empty string, so it matches only rows whose etr1 is empty.
cmd.Parameters.AddWithValue("@report1", If(report1, ""))
Dim dr As SqlCeDataReader = cmd.ExecuteReader()
While dr.Read()
Dim str As String
str = "Insert into temptblerep1(name1,payee,category,date,amount,credit1) values(@p0,@p1,@p2,@p3,@p4,@p5)"
' Each row is inserted on a second, separate connection while this reader stays open. A null in
' any column throws, which leaves the rows already copied in place.
insertdata1(str, New Object() {dr.GetString(0), _
dr.GetString(1), _
dr.GetString(2), _
CStr(Convert.ToDateTime(dr.GetValue(3))), _
CStr(Convert.ToDouble(dr.GetValue(4))), _
CStr(Convert.ToDouble(dr.GetValue(5)))})
End While
dr.Close()
con.Close()
End Using
End Sub
''' <summary>
''' The text runs exactly as given, with no parameters.
''' </summary>
Sub insertdata1(ByVal str1 As String)
Using con = New SqlCeConnection
con.ConnectionString = My.Settings.Test11ConnectionString
con.Open()
Dim cmd As SqlCeCommand = New SqlCeCommand
cmd.Connection = con
cmd.CommandText = str1
cmd.ExecuteNonQuery()
con.Close()
End Using
End Sub
Private Sub insertdata1(ByVal str1 As String, ByVal values() As Object)
Using con = New SqlCeConnection
con.ConnectionString = My.Settings.Test11ConnectionString
con.Open()
Dim cmd As SqlCeCommand = New SqlCeCommand
cmd.Connection = con
cmd.CommandText = str1
' Parameter names follow array order, so @p0 is values(0), and the placeholders in str1 must match
' those positions.
For i As Integer = 0 To values.Length - 1
cmd.Parameters.AddWithValue("@p" & i, values(i))
Next
cmd.ExecuteNonQuery()
con.Close()
End Using
End Sub
End Class
