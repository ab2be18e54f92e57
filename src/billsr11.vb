''' <summary>
''' Maintains the recurring payments in billsr1 through its TableAdapter. Load fills the grid,
''' Button1 saves all pending edits and reloads, and the Delete column removes a row from the
''' database at once.
''' </summary>
Public Class billsr11
    Private Sub billsr11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grid1.newrow1(Me.DataGridView1)
        Me.Billsr1TableAdapter.Fill(Me.DataSet1.billsr1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            grid1.end1(Me.DataGridView1)
            Me.Billsr1TableAdapter.Update(Me.DataSet1.billsr1)
            ' The reload makes the grid show what the database now holds.
            Me.Billsr1TableAdapter.Fill(Me.DataSet1.billsr1)
            MsgBox("Recurring Payments Updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            ' Any failure is shown with the exception text, which names its cause.
            MsgBox("error connecting to database. " & ex.Message, MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 3 is the Delete button. The row goes through the TableAdapter's DeleteCommand.
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
            Dim row1 As DataRow = CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
            row1.Delete()
            ' Updating only this row sends its deletion alone and leaves the other unsaved edits
            ' pending for Button1.
            Me.Billsr1TableAdapter.Update(row1)
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Day of Month must be a number from 1 to 31", MsgBoxStyle.Information, "Information")
    End Sub
End Class
