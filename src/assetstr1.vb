''' <summary>
''' Links tr1 transactions to a capital asset by copying their payee, date, amount and credit into
''' tblassetstr1 under the chosen asset name. Load fills ComboBox1 with asset names and
''' DataGridView1 with transactions not yet linked, then selects the first asset. Button1 inserts
''' the ticked rows and reloads the grid, so those rows leave it. capassetsr1 later totals
''' tblassetstr1 by asset.
''' </summary>
Public Class assetstr1

    Public Sub loadassets1()
        ' Clearing first lets this run again without listing names twice.
        ComboBox1.Items.Clear()
        Using con As New SqlServerCe.SqlCeConnection
            con.ConnectionString = My.Settings.Test11ConnectionString
            con.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand("select name1 from tblassets1 order by name1", con)
            Dim dr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            While dr.Read = True
                ComboBox1.Items.Add(dr.GetValue(0).ToString)
            End While
            dr.Close()
            con.Close()
        End Using
    End Sub

    Public Sub loadtransactions1()
        ' Transactions already linked to an asset are left out, so none is linked twice.
        Dim obj As New TransactionManager
        ' A transaction counts as linked when all four values match a tblassetstr1 row, since no
        ' id is stored. Two identical tr1 rows are therefore both hidden once either of them is
        ' linked.
        obj.LoadDataGridView(DataGridView1, "select payee as Payee, date as Date, amount as Amount, credit1 as Credit from tr1 where not exists (select id from tblassetstr1 where tblassetstr1.payee=tr1.payee and tblassetstr1.date=tr1.date and tblassetstr1.amount=tr1.amount and tblassetstr1.credit1=tr1.credit1) order by date desc")
    End Sub

    Private Sub assetstr1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadassets1()
        loadtransactions1()
        If ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex < 0 Then
            MsgBox("Please add Capital Assets (Capital Assets -> My Capital Assets)", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' EndEdit commits a tick that is still being edited; without it the last box clicked would
        ' read as unticked.
        DataGridView1.EndEdit()
        Dim n As Integer = 0
        Using con As New SqlServerCe.SqlCeConnection
            con.ConnectionString = My.Settings.Test11ConnectionString
            con.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand("insert into tblassetstr1 (assetname1,payee,date,amount,credit1) values(@assetname1,@payee,@date,@amount,@credit1)", con)
            For Each r As DataGridViewRow In DataGridView1.Rows
                ' Cell 0 holds the tick, and an empty value converts to False and is skipped. The
                ' other cells are found by the column aliases of the query in loadtransactions1.
                If Convert.ToBoolean(r.Cells(0).Value) Then
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@assetname1", ComboBox1.SelectedItem.ToString)
                    cmd.Parameters.AddWithValue("@payee", r.Cells("Payee").Value)
                    cmd.Parameters.AddWithValue("@date", r.Cells("Date").Value)
                    cmd.Parameters.AddWithValue("@amount", r.Cells("Amount").Value)
                    cmd.Parameters.AddWithValue("@credit1", r.Cells("Credit").Value)
                    cmd.ExecuteNonQuery()
                    n = n + 1
                End If
            Next
            con.Close()
        End Using
        ' Reloading drops the rows just linked, so a second click cannot link them again.
        loadtransactions1()
        MsgBox(n & " transactions linked to " & ComboBox1.SelectedItem.ToString, MsgBoxStyle.Information, "Information")
    End Sub

End Class
