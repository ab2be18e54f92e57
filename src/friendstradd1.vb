''' <summary>
''' Edits friendstr1 in a bound grid prepared by grid1. Button1 drops blank rows, saves every change
''' through the TableAdapter and refills. The Delete column instead removes one row from the
''' database at once. A data error shows a format message, and grid1's own handler then cancels the
''' edit.
''' </summary>
Public Class friendstradd1

    Private Sub friendstradd1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grid1.newrow1(Me.DataGridView1)
        Me.Friendstr1TableAdapter.Fill(Me.DataSet1.friendstr1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            grid1.end1(Me.DataGridView1)
            ' Update sends added, changed and deleted rows. The refill then brings back database
            ' values such as new ids.
            Me.Friendstr1TableAdapter.Update(Me.DataSet1.friendstr1)
            Me.Friendstr1TableAdapter.Fill(Me.DataSet1.friendstr1)
            MsgBox("Buddy transactions updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("Error updating buddy transactions.", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 6 is the Delete button. The row goes through the TableAdapter's DeleteCommand.
        If e.ColumnIndex = 6 AndAlso e.RowIndex >= 0 Then
            Dim row1 As DataRow = CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
            row1.Delete()
            ' Updating just this row commits only its deletion, so unsaved edits in other rows
            ' stay pending.
            Me.Friendstr1TableAdapter.Update(row1)
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' grid1.error1 is also attached to DataError and cancels the failed edit after this
        ' message.
        MsgBox("Amount and Credit must be numbers" & vbCrLf & _
               "Date must be in mm/dd/yyyy format", MsgBoxStyle.Information, "Information")
    End Sub

End Class
