' Lists the tax1 table in a grid and deletes a row when its third column is clicked. Loading fills
' DataSet1.tax1; a click passes that row's values to deletecol1, which runs a parameterized delete
' against the SQL Server Compact database, and then the grid is refilled.
Imports System.Data.SqlServerCe
Imports System.Data.Sql
Public Class taxr11

    Private Sub taxr11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Tax1TableAdapter.Fill(Me.DataSet1.tax1)

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            ' Column 2 acts as the delete control; cell 1 is matched as tax and cell 0 as payee.
            If (e.ColumnIndex = 2) Then
                deletecol1(DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString, DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString)
                Me.Tax1TableAdapter.Fill(Me.DataSet1.tax1)
            End If
        Catch ex As Exception
            ' Header clicks have RowIndex -1, which makes the row lookup throw; this check keeps
            ' that case silent.
            If e.RowIndex >= 0 Then
                MsgBox(ex.Message)
            End If
        End Try

    End Sub

  
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub


    Sub deletecol1(ByVal str1 As String, ByVal str2 As String)
        Using connection1 As SqlCeConnection = New SqlCeConnection()
            connection1.ConnectionString = My.Settings.Test11ConnectionString
            connection1.Open()

            Dim command1 As SqlCeCommand = New SqlCeCommand()
            command1.Connection = connection1
            ' Removes every row matching both values, including duplicates.
            command1.CommandText = "delete from tax1 where tax=@tax and payee=@payee"
            command1.Parameters.AddWithValue("@tax", If(str1, String.Empty))
            command1.Parameters.AddWithValue("@payee", If(str2, String.Empty))

            command1.ExecuteNonQuery()

            connection1.Close()
        End Using
    End Sub

End Class
