''' <summary>
''' Maintains the category1 table that addcategory1 offers, through its TableAdapter. Load fills the
''' grid, Button1 saves pending edits, and the Delete column removes a category at once through
''' TransactionManager.
''' </summary>
Public Class categoryall1

    Private Sub categoryall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grid1.newrow1(Me.DataGridView1)
        Me.Category1TableAdapter.Fill(Me.DataSet1.category1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            grid1.end1(Me.DataGridView1)
            ' No Fill follows the save, and any Update failure is reported as the name rule.
            Me.Category1TableAdapter.Update(Me.DataSet1.category1)
            MsgBox("Categories updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("Category must be given and unique", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 2 is the Delete button and cell 0 the category, by the order of Columns.AddRange.
        If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then
            Dim obj As New TransactionManager
            ' The database row is removed first through deletecategory1, then grid1.drop1 gets the
            ' row index.
            obj.deletecategory1(DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString)
            grid1.drop1(Me.DataGridView1, e.RowIndex)
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Category should not be empty or repeated" & vbCrLf & _
               "Budget must be a number", MsgBoxStyle.Information, "Information")
    End Sub
End Class
