Public Class buddyr1

    Private Sub buddyr1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Amount is what was spent for the friend, Credit what came back from the friend.
        Dim obj As New TransactionManager
        obj.LoadDataGridView(DataGridView1, "select payee as Friend, sum(amount) as Amount, sum(credit1) as Credit, coalesce(sum(amount),0)-coalesce(sum(credit1),0) as Balance from friendstr1 group by payee order by payee")
    End Sub

End Class
