''' <summary>
''' Adds chosen tr1 transactions to an expense report. The combo lists reports through expenser1,
''' and the grid shows every transaction by date with only the Column1 check box editable. Button1
''' writes one tblexrep1 row, holding the report name and transaction id, for each checked row. It
''' then reports how many were added and unchecks them.
''' </summary>
Public Class importexrep1
    Private Sub importexrep1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New expenser1
        obj.loadcombo1(ComboBox1)
        If ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        Else
            MsgBox("Please add an Expense Report (Expense Report -> New Expense Report)", MsgBoxStyle.Information, "Information")
        End If
        Dim obj1 As New TransactionManager
        obj1.LoadDataGridView(DataGridView1, "Select id, date, payee, category, amount, credit1, accounts1 from tr1 order by date")
        For Each c As DataGridViewColumn In DataGridView1.Columns
            ' Column1 is compared by reference, so every other column, including the loaded data,
            ' becomes read-only.
            c.ReadOnly = c IsNot Column1
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text is empty when no report exists or none is chosen.
        If ComboBox1.Text = "" Then
            MsgBox("Please select an Expense Report", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' EndEdit commits a pending check so the last click counts.
        DataGridView1.EndEdit()
        Dim rows1 As New List(Of DataGridViewRow)
        For Each row1 As DataGridViewRow In DataGridView1.Rows
            ' Rows never clicked hold Nothing in Column1 and are skipped before CBool.
            If row1.Cells(Column1.Index).Value IsNot Nothing AndAlso CBool(row1.Cells(Column1.Index).Value) Then rows1.Add(row1)
        Next
        If rows1.Count = 0 Then
            MsgBox("Please select the transactions to add", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        Using c1 As New SqlServerCe.SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlServerCe.SqlCeCommand
            sc1.Connection = c1
            For Each row1 As DataGridViewRow In rows1
                sc1.Parameters.Clear()
                sc1.Parameters.AddWithValue("@etr1", ComboBox1.Text)
                ' The id comes from the id column of the query in Load.
                sc1.Parameters.AddWithValue("@trid1", CInt(row1.Cells("id").Value))
                ' Deleting first keeps a transaction once in a report when it is added again.
                sc1.CommandText = "delete from tblexrep1 where etr1=@etr1 and trid1=@trid1"
                sc1.ExecuteNonQuery()
                sc1.CommandText = "insert into tblexrep1 (etr1,trid1) values(@etr1,@trid1)"
                sc1.ExecuteNonQuery()
            Next
            c1.Close()
        End Using
        ' The count is of checked rows. A row already in the report counts again, though it is
        ' still stored once.
        MsgBox(rows1.Count & " Transactions added to " & ComboBox1.Text, MsgBoxStyle.Information, "Information")
        For Each row1 As DataGridViewRow In rows1
            ' Unchecking means the next add starts from an empty selection.
            row1.Cells(Column1.Index).Value = False
        Next
    End Sub
End Class
