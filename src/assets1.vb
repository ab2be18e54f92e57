Public Class assets1

    Private Sub fill1()
        ' Mono's DataGridView loses rows added to an empty table it is bound to (its new row
        ' takes them), so the grid is unbound while the table fills.
        Me.DataGridView1.DataSource = Nothing
        Me.Tblassets1TableAdapter.Fill(Me.DataSet1.tblassets1)
        Me.DataGridView1.DataSource = Me.Tblassets1BindingSource
    End Sub

    Private Sub assets1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's DataGridView commits its new row as soon as it is clicked, before anything is
        ' typed, so the table must take that empty row; the database still wants a name.
        Me.DataSet1.tblassets1.name1Column.AllowDBNull = True
        Me.DataSet1.tblassets1.descriptionColumn.AllowDBNull = True
        Me.DataSet1.tblassets1.type1Column.AllowDBNull = True
        fill1()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Tblassets1TableAdapter.Update(Me.DataSet1.tblassets1)
            fill1()
            MsgBox("Capital assets updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("Error updating capital assets.", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Public Sub deletecol1(ByVal id As Integer)
        Using con As New SqlServerCe.SqlCeConnection
            con.ConnectionString = My.Settings.Test11ConnectionString
            con.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand
            cmd.Connection = con
            cmd.CommandText = "delete from tblassets1 where id=@id"
            cmd.Parameters.AddWithValue("@id", id)
            cmd.ExecuteNonQuery()
            con.Close()
        End Using
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 4 is the Delete button and cell 0 the hidden id.
        If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            deletecol1(CInt(DataGridView1.Rows(e.RowIndex).Cells(0).Value))
            fill1()
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Asset Name, Description and Type should not be empty" & vbCrLf & _
               "Asset Name must be unique", MsgBoxStyle.Information, "Information")
    End Sub

End Class
