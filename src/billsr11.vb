Public Class billsr11
    ''' <summary>
    ''' Fills billsr1 with the grid unbound. Under Mono a bound grid mishandles rows added to its
    ''' list while it is bound: the list's position change reaches the grid before the row does,
    ''' so the grid adds blank rows of its own and loses the real ones.
    ''' </summary>
    Private Sub fill1()
        Me.DataGridView1.DataSource = Nothing
        Me.Billsr1TableAdapter.Fill(Me.DataSet1.billsr1)
        Me.DataGridView1.DataSource = Me.Billsr1BindingSource
    End Sub

    Private Sub billsr11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill1()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Billsr1BindingSource.EndEdit()
            Me.Billsr1TableAdapter.Update(Me.DataSet1.billsr1)
            fill1()
            MsgBox("Recurring Payments Updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("error connecting to database. " & ex.Message, MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A blank row to fill in, added with the grid unbound for the reason given at fill1.
        Me.DataGridView1.DataSource = Nothing
        Me.DataSet1.billsr1.Rows.Add(Me.DataSet1.billsr1.NewRow())
        Me.DataGridView1.DataSource = Me.Billsr1BindingSource
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 3 is the Delete button. The row goes through the TableAdapter's DeleteCommand.
        If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
            Dim row1 As DataRow = CType(DataGridView1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
            row1.Delete()
            Me.Billsr1TableAdapter.Update(row1)
            fill1()
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Day of Month must be a number from 1 to 31", MsgBoxStyle.Information, "Information")
    End Sub
End Class
