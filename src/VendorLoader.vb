' Appends each distinct payee from tables tr1 and tr11 to the given combo box, reading through a
' SQL Server Compact connection built from the application settings.
Imports System.Data.SqlServerCe
Public Class VendorLoader
    Public Sub loadvendors(ByVal combobox1 As ComboBox)
        Dim sqlconnection2 As New SqlCeConnection
        sqlconnection2.ConnectionString = My.Settings.Test11ConnectionString
        sqlconnection2.Open()
        Dim cmd11 As New SqlCeCommand
        cmd11.Connection = sqlconnection2
        ' UNION drops duplicates across both tables, so a payee in both is listed once.
        cmd11.CommandText = "Select distinct payee from tr1 union select distinct payee from tr11"
        Dim reader2 As SqlCeDataReader
        reader2 = cmd11.ExecuteReader()
        While reader2.Read
            ' The combo box is never cleared here, so calling this twice lists every payee twice.
            combobox1.Items.Add(reader2.GetValue(0).ToString)
        End While
        reader2.Close()
        sqlconnection2.Close()
    End Sub

End Class
