''' <summary>
''' Form that shows DataSet1.tax in DataGridView1, filled through TaxTableAdapter on load and saved
''' back when Button1 is clicked. Clicking column 2 of a row deletes that tax through
''' TransactionManager, then drops the row from the grid.
''' </summary>
Public Class tax1

    Private Sub tax1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grid1.newrow1(Me.DataGridView1)
        Me.TaxTableAdapter.Fill(Me.DataSet1.tax)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        grid1.end1(Me.DataGridView1)
        ' Update writes every pending change in DataSet1.tax back through the adapter, after
        ' grid1.end1 has run on the grid.
        Me.TaxTableAdapter.Update(Me.DataSet1.tax)
        MsgBox("Tax details updated", MsgBoxStyle.Information, "Information")

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 2 is the Delete button column and Cells(0) holds taxp1, the value passed to
        ' deletetax1; reordering grid columns breaks this.
        If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 AndAlso DataGridView1.Rows(e.RowIndex).Cells(0).Value IsNot Nothing Then
            Dim obj As New TransactionManager
            obj.deletetax1(DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString)
            ' This runs only after deletetax1 returns, so if the delete throws, the row stays in
            ' the grid.
            grid1.drop1(Me.DataGridView1, e.RowIndex)
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

End Class
