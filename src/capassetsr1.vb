''' <summary>
''' Lists, for each capital asset, the total spent and the total credit of the transactions that
''' assetstr1 linked to it.
''' </summary>
Public Class capassetsr1

    Private Sub capassetsr1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New TransactionManager
        obj.LoadDataGridView(DataGridView1, "select assetname1 as Asset, sum(amount) as Spent, sum(credit1) as Credit from tblassetstr1 group by assetname1 order by assetname1")
    End Sub

End Class
