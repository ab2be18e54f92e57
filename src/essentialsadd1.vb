''' <summary>
''' Lists the payees of tr1 that have no row in essentials1 as checkable tree nodes. Button1 stores
''' each checked payee in essentials1 under the category chosen in the combo, either "Essential" or
''' "Non Essential". It then runs TransactionManager.updateall and reloads the list, so the saved
''' payees drop out of it. Button2 checks every node and Button3 clears them.
''' </summary>
Public Class essentialsadd1
    ''' <summary>
    ''' The payees of tr1 that essentials1 does not map yet.
    ''' </summary>
    Public Sub loadvendors()
        TreeView1.Nodes.Clear()
        Using c1 As New SqlServerCe.SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlServerCe.SqlCeCommand
            sc1.Connection = c1
            ' The "payee is not null" guard matters because of how NOT IN works. A single null
            ' payee in essentials1 would make the test unknown for every row, and the list would
            ' come back empty.
            sc1.CommandText = "Select distinct payee from tr1 where payee not in (Select payee from essentials1 where payee is not null)"
            Dim r1 As SqlServerCe.SqlCeDataReader = sc1.ExecuteReader
            While r1.Read
                TreeView1.Nodes.Add(r1.GetValue(0).ToString())
            End While
            r1.Close()
            c1.Close()
        End Using
    End Sub

    Private Sub essentialsadd1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("Essential")
        ComboBox1.Items.Add("Non Essential")
        ' Index 0 makes "Essential" the default category.
        ComboBox1.SelectedIndex = 0
        loadvendors()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Using c1 As New SqlServerCe.SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlServerCe.SqlCeCommand
            sc1.Connection = c1
            ' Only top-level nodes are walked, since loadvendors adds no children. With nothing
            ' checked, no row is inserted, but updateall and the reload still run.
            For Each nd As TreeNode In TreeView1.Nodes
                If nd.Checked Then
                    ' One command is reused for every node, so its parameters are cleared before
                    ' each insert.
                    sc1.Parameters.Clear()
                    sc1.Parameters.AddWithValue("@category", ComboBox1.Text)
                    sc1.Parameters.AddWithValue("@payee", nd.Text)
                    sc1.CommandText = "insert into essentials1 (category,payee) values(@category,@payee)"
                    sc1.ExecuteNonQuery()
                End If
            Next
            c1.Close()
        End Using
        Dim obj As New TransactionManager
        obj.updateall()
        ' The reload runs after the inserts, so the payees just mapped no longer appear.
        loadvendors()
        MsgBox("Essentials updated", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For Each nd As TreeNode In TreeView1.Nodes
            nd.Checked = True
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For Each nd As TreeNode In TreeView1.Nodes
            nd.Checked = False
        Next
    End Sub
End Class
