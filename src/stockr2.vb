Public Class stockr2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Matches any part of the stock name, in any case; the latest prices come first.
        Dim adapter1 As New SqlServerCe.SqlCeDataAdapter("select code1 as Code, sec1 as Name, eod1 as Close, high1 as High, low1 as Low, date1 as Date from secdata1 where upper(sec1) like @p1 order by date1 desc, code1", My.Settings.Test11ConnectionString)
        adapter1.SelectCommand.Parameters.AddWithValue("@p1", "%" & UCase(Trim(TextBox1.Text)) & "%")
        Dim table1 As New DataTable
        adapter1.Fill(table1)
        DataGridView1.DataSource = table1
    End Sub
End Class
