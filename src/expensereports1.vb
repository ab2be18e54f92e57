''' <summary>
''' Fills the combo with expense reports through expenser1. On each selection, expenser1.loadreports
''' fills temptblerep1 for that report, and the grid shows that table with readable column names.
''' </summary>
Public Class expensereports1

    Private Sub expensereports1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New expenser1
        obj.loadcombo1(ComboBox1)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim obj As New expenser1
        obj.loadreports(ComboBox1.Text)
        Dim obj1 As New TransactionManager
        obj1.LoadDataGridView(DataGridView1, "Select name1 as Report,payee as Vendor,category as Category,date as Date,amount as Expense,credit1 as Credit from temptblerep1")
    End Sub

End Class
