''' <summary>
''' Edits the expense report list in tbletr1 through a grid prepared by grid1. Load sets up the
''' blank typing row, then fills. Button1 ends the edit, drops blank rows, saves every change and
''' refills. The Delete column, index 4, deletes one row from the database at once through the
''' TableAdapter.
''' </summary>
Public Class newexrep1
    Private Sub newexrep1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grid1.newrow1(Me.DataGridView1)
        Me.Tbletr1TableAdapter.Fill(Me.DataSet1.tbletr1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            grid1.end1(Me.DataGridView1)
            ' Update sends added, changed and deleted rows.
            Me.Tbletr1TableAdapter.Update(Me.DataSet1.tbletr1)
            ' The refill brings back database values such as new ids.
            Me.Tbletr1TableAdapter.Fill(Me.DataSet1.tbletr1)
            MsgBox("Expense Reports Updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("error connecting to database. " & ex.Message, MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 4 is the Delete button. The row goes through the TableAdapter's DeleteCommand.
        If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 Then
            Dim row1 As DataRow = CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
            row1.Delete()
            ' Updating only this row commits just its deletion, so unsaved edits in other rows
            ' stay pending.
            Me.Tbletr1TableAdapter.Update(row1)
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' grid1.error1 also handles DataError and cancels the failed edit after this message.
        MsgBox("Date must be in mm/dd/yyyy format", MsgBoxStyle.Information, "Information")
    End Sub
End Class
