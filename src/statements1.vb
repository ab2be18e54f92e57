''' <summary>
''' Lists tr1's transactions for the account chosen in ComboBox1 and deletes a row when its Column1
''' cell is clicked. Load fills the accounts. Each selection change or delete reloads the whole
''' table and re-applies the account filter.
''' </summary>
Public Class statements1
    Private Sub statements1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New qifall1
        obj.loadaccounts1(ComboBox1)
        ' Setting SelectedIndex raises SelectedIndexChanged, which loads the first account's rows.
        If ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Public Sub loadtrans1()
        Dim obj As New TransactionManager
        obj.LoadDataGridView(DataGridView1, "Select id, date, payee, category, amount, credit1, accounts1 from tr1 order by date")
        ' LoadDataGridView takes no parameters, so the chosen account filters the loaded rows.
        CType(DataGridView1.DataSource, DataTable).DefaultView.RowFilter = "accounts1 = '" & Replace(ComboBox1.Text, "'", "''") & "'"
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        loadtrans1()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' RowIndex is -1 for the header row, which has no id to delete.
        If e.ColumnIndex = Column1.Index AndAlso e.RowIndex >= 0 Then
            Dim obj As New TransactionManager
            obj.deletecol(CInt(DataGridView1.Rows(e.RowIndex).Cells("id").Value))
            ' Reloading drops the deleted row from the grid and applies the account filter again.
            loadtrans1()
        End If
    End Sub
End Class
