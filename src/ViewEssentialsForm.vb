' Shows the essentials1 table in a grid and, when a cell in the third column is clicked, deletes
' that row through TransactionManager, then refills the table so the grid matches.
Partial Public Class ViewEssentialsForm
    Private Sub ves1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Essentials1TableAdapter.Fill(Me.DataSet1.essentials1)

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Header clicks report RowIndex -1, so this check keeps them from triggering a delete.
        If e.ColumnIndex = 2 AndAlso e.RowIndex >= 0 Then
            Dim c11 As New TransactionManager
            ' The value from column 1 is passed first and the one from column 0 second.
            c11.deletecol11(Me.DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString, Me.DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString)
            Me.Essentials1TableAdapter.Fill(Me.DataSet1.essentials1)

        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
