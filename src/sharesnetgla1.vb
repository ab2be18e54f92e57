Public Class sharesnetgla1

    Private Sub sharesnetgla1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' sec1 is rebuilt first so that quantities and present values are current.
        Dim obj As New DatabaseWriter
        obj.loadtbl1()
        ' Cost is buy price plus buy commission times quantity over the lots not sold.
        Dim obj1 As New TransactionManager
        obj1.LoadDataGridView(DataGridView1, "select s.sec1 as Security, s.qty as Quantity, sum((coalesce(l.buy1,0) + coalesce(l.bcom1,0)) * l.qty) as Cost, s.pv1 * s.qty as ""Net Present Value"", s.pv1 * s.qty - sum((coalesce(l.buy1,0) + coalesce(l.bcom1,0)) * l.qty) as ""Gain or Loss"" from sec1 s inner join securities1 l on l.sec1 = s.sec1 where l.saledate1 is NULL group by s.id, s.sec1, s.qty, s.pv1 order by s.sec1")
    End Sub
End Class
