''' <summary>
''' Edits family members in a grid bound to DataSet1.tblfam1. On load it calls
''' sharesclass1.loadfamily1 and grid1.newrow1, then fills the table. Button1 calls grid1.end1 and
''' then writes every pending change back through the adapter. A Delete click removes the row in the
''' database via TransactionManager.deletefam1, then takes it out of the grid with grid1.drop1.
''' </summary>
Public Class familyall1
    Private Sub familyall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New sharesclass1
        obj.loadfamily1()
        grid1.newrow1(Me.DataGridView1)
        
        Me.Tblfam1TableAdapter.Fill(Me.DataSet1.tblfam1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            grid1.end1(Me.DataGridView1)
            ' Update sends all added, changed and deleted rows in one call, and a failure jumps to
            ' the Catch, so the success message shows only when no exception was raised.
            Me.Tblfam1TableAdapter.Update(Me.DataSet1.tblfam1)
            MsgBox("Family Members Added", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            ' Every failure of Update shows the message of its own cause.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 4 is the Delete button, by the order of Columns.AddRange; cells 0 to 2 below are
        ' name, relationship and birth date. Header clicks (row -1) and the blank row (grid1) are
        ' skipped.
        If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 AndAlso Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(2).Value) Then
            Dim obj As New TransactionManager
            ' The values are read before grid1.drop1 runs, while e.RowIndex still points at the
            ' clicked row.
            obj.deletefam1(DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString(), _
                           DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString(), _
                           Convert.ToDateTime(DataGridView1.Rows(e.RowIndex).Cells(2).Value))
            grid1.drop1(Me.DataGridView1, e.RowIndex)
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' Handling this event replaces the grid's default error dialog, and this same fixed text
        ' shows for every data error, whatever its cause.
        MsgBox("Name, Birthdate or Relationshp should not be empty" & vbCrLf & _
               "Date must be in mm/dd/yyyy format", MsgBoxStyle.Information, "Information")
    End Sub

End Class
