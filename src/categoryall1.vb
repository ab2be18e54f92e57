Public Class categoryall1

    Private Sub categoryall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Category1TableAdapter.Fill(Me.DataSet1.category1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Category1TableAdapter.Update(Me.DataSet1.category1)
            MsgBox("Categories updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("Category must be given and unique", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    ''' <summary>
    ''' Adds a category row for the user to fill in and save with Update (Mono's grid fails on its
    ''' own new row).
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.DataSet1.category1.Addcategory1Row("", 0)
        Catch ex As Exception
            MsgBox("Please name the new category first", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 2 is the Delete button and cell 0 the category, by the order of Columns.AddRange.
        If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then
            Dim obj As New TransactionManager
            obj.deletecategory1(DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString)
            ' The delete bypasses DataSet1, so the grid is refilled; unsaved edits are dropped.
            Me.Category1TableAdapter.Fill(Me.DataSet1.category1)
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Category should not be empty or repeated" & vbCrLf & _
               "Budget must be a number", MsgBoxStyle.Information, "Information")
    End Sub
End Class
