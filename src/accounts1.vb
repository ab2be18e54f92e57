Public Class accounts1
    Private Sub accounts1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' calcallbal1.updateaccts reads date1 of every account, so a new account starts with
        ' today's date and a zero balance.
        Me.DataSet1.tbalances11.date1Column.DefaultValue = Now.Date
        Me.DataSet1.tbalances11.balanceColumn.DefaultValue = 0
        ' Mono's grid drops rows filled while it shows its new row, so that row is added after.
        Me.DataGridView1.AllowUserToAddRows = False
        Me.Tbalances11TableAdapter.Fill(Me.DataSet1.tbalances11)
        Me.DataGridView1.AllowUserToAddRows = True
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Tbalances11TableAdapter.Update(Me.DataSet1.tbalances11)
            MsgBox("Accounts updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("Account name must be given and unique", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Account name should not be empty or repeated" & vbCrLf & _
               "Balance must be a number and date in mm/dd/yyyy format", MsgBoxStyle.Information, "Information")
    End Sub
End Class
