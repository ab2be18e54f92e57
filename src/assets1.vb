''' <summary>
''' Maintains the capital assets table tblassets1 in DataGridView1 through its TableAdapter, calling
''' grid1 helpers before Fill and before each save. Edits wait in DataSet1 until Button1 writes
''' them, but a Delete click writes that row's deletion at once.
''' </summary>
Public Class assets1

    Private Sub assets1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grid1.newrow1(Me.DataGridView1)
        Me.Tblassets1TableAdapter.Fill(Me.DataSet1.tblassets1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            grid1.end1(Me.DataGridView1)
            ' grid1.end1 runs before the Update, and the Fill that follows reloads the table so
            ' the grid shows what the database now holds.
            Me.Tblassets1TableAdapter.Update(Me.DataSet1.tblassets1)
            Me.Tblassets1TableAdapter.Fill(Me.DataSet1.tblassets1)
            MsgBox("Capital assets updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("Error updating capital assets.", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 4 is the Delete button. The row goes through the TableAdapter's DeleteCommand.
        If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 Then
            Dim row1 As DataRow = CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
            row1.Delete()
            ' Updating only this row sends its deletion alone and leaves the other unsaved edits
            ' pending for Button1.
            Me.Tblassets1TableAdapter.Update(row1)
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Asset Name, Description and Type should not be empty" & vbCrLf & _
               "Asset Name must be unique", MsgBoxStyle.Information, "Information")
    End Sub

End Class
