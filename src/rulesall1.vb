''' <summary>
''' Maps checked vendors of tr1 that have no rule in rules1 to a category of category1, as taxr1
''' does for tax provisions, then re-applies the rules to tr1.
''' </summary>
Public Class rulesall1

    Public Sub loadvendors()
        TreeView1.Nodes.Clear()
        Using c1 As New SqlServerCe.SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlServerCe.SqlCeCommand
            sc1.Connection = c1
            ' The "is not null" guard matters: NOT IN against a subquery that yields a NULL
            ' matches no rows, which would empty the tree.
            sc1.CommandText = "Select distinct payee from tr1 where payee not in (select payee from rules1 where payee is not null)"
            Dim r1 As SqlServerCe.SqlCeDataReader = sc1.ExecuteReader
            While r1.Read
                ' One root node per payee without a rule; its Checked state is what addrules1
                ' reads.
                TreeView1.Nodes.Add(r1.GetValue(0).ToString)
            End While
            r1.Close()
            c1.Close()
        End Using
    End Sub

    Public Sub loadcategory1()
        ComboBox1.Items.Clear()
        Using c1 As New SqlServerCe.SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlServerCe.SqlCeCommand
            sc1.Connection = c1
            sc1.CommandText = "Select category from category1"
            Dim r1 As SqlServerCe.SqlCeDataReader = sc1.ExecuteReader
            While r1.Read
                ComboBox1.Items.Add(r1.GetValue(0).ToString)
            End While
            r1.Close()
            c1.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Inserts one rule per checked vendor, all with the single category selected in ComboBox1;
    ''' unchecked nodes are skipped, and nothing is written when none are checked.
    ''' </summary>
    Public Sub addrules1()
        Using c1 As New SqlServerCe.SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlServerCe.SqlCeCommand
            sc1.Connection = c1
            For i As Integer = 0 To TreeView1.Nodes.Count - 1
                If TreeView1.Nodes(i).Checked = True Then
                    sc1.CommandText = "insert into rules1 (payee,category) values(@p0,@p1)"
                    ' The one command is reused for every node, so its parameters are cleared
                    ' before each insert to hold only this vendor's two values.
                    sc1.Parameters.Clear()
                    sc1.Parameters.AddWithValue("@p0", TreeView1.Nodes(i).Text)
                    ' SelectedItem is Nothing when no category is selected, which would throw
                    ' here; Load guards this by disabling Button1 on an empty list and otherwise
                    ' selecting the first entry.
                    sc1.Parameters.AddWithValue("@p1", ComboBox1.SelectedItem.ToString)
                    sc1.ExecuteNonQuery()
                End If
            Next
            c1.Close()
        End Using
    End Sub

    Private Sub rulesall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Categories load before the check below, which depends on their count.
        loadcategory1()
        loadvendors()
        If ComboBox1.Items.Count < 1 Then
            MsgBox("Please add Categories (Category -> Categories and Budget)", MsgBoxStyle.Information, "Information")
            Me.Button1.Enabled = False
        Else
            ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The order matters: rules are written first, updateall then works over tr1, and
        ' loadvendors reloads the tree so that vendors that just got a rule drop out.
        addrules1()
        Dim dd As New TransactionManager
        dd.updateall()
        loadvendors()
        MsgBox("Category rules updated", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Clears every check, the opposite of Button2 below.
        For i As Integer = 0 To TreeView1.Nodes.Count - 1
            TreeView1.Nodes(i).Checked = False
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For i As Integer = 0 To TreeView1.Nodes.Count - 1
            TreeView1.Nodes(i).Checked = True
        Next
    End Sub
End Class
