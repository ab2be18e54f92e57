' Lets the user assign a tax provision to payees that do not have one yet. On load, the combo box
' is filled with the distinct provisions from tax, and the tree is filled with payees from tr1
' that have no row in tax1. Pressing Button1 writes a tax1 row for each checked payee with the
' selected provision, removes those nodes, then calls updateall on a new TransactionManager.
' Button2 and Button3 check or uncheck every node.
Imports System.Data.SqlServerCe

Public Class taxr1

    Public Sub loadvendors()
        TreeView1.Nodes.Clear()
        Dim mappedpayees1 As New ListBox
        Dim conn1 As New SqlCeConnection
        Dim cmd1 As SqlCeCommand
        Dim dr As SqlCeDataReader
        conn1.ConnectionString = My.Settings.Test11ConnectionString
        conn1.Open()
        cmd1 = New SqlCeCommand
        cmd1.Connection = conn1
        ' The first pass gathers every payee already mapped in tax1, trimmed, into a ListBox that
        ' is never shown and serves only as a lookup list.
        cmd1.CommandText = "Select distinct payee from tax1"
        dr = cmd1.ExecuteReader
        While dr.Read = True
            mappedpayees1.Items.Add(Trim(dr.GetString(0)))
        End While
        dr.Close()
        cmd1.CommandText = "Select distinct payee from tr1"
        dr = cmd1.ExecuteReader
        While dr.Read = True
            Dim flag As Boolean = True
            ' Linear scan against the mapped list. A tr1 payee whose trimmed name matches any
            ' entry is skipped, so only unmapped payees become nodes.
            For i As Integer = 0 To mappedpayees1.Items.Count() - 1
                If mappedpayees1.Items(i).ToString() = Trim(dr.GetString(0)) Then
                    flag = False
                End If
            Next
            If flag = True Then
                Dim nd As TreeNode
                nd = New TreeNode
                ' The node keeps the untrimmed value, although the comparison above used the
                ' trimmed one.
                nd.Text = dr.GetValue(0).ToString
                TreeView1.Nodes.Add(nd)
            End If
        End While
        ' With more than ten payees a blank node is appended. addtax1 skips blank nodes and drops
        ' a trailing blank once fewer than twelve nodes remain.
        If TreeView1.Nodes.Count > 10 Then
            Dim nd As TreeNode
            nd = New TreeNode
            nd.Text = ""
            TreeView1.Nodes.Add(nd)
        End If
        dr.Close()
        conn1.Close()
    End Sub

    Public Sub loadcategory1()
        ComboBox1.Items.Clear()
        Dim conn1 As New SqlCeConnection
        Dim cmd1 As SqlCeCommand
        Dim dr As SqlCeDataReader
        conn1.ConnectionString = My.Settings.Test11ConnectionString
        conn1.Open()
        cmd1 = New SqlCeCommand
        cmd1.Connection = conn1
        ' Fills the provision choices; the form load treats an empty list as "no provisions
        ' defined".
        cmd1.CommandText = "Select distinct taxp1 from tax"
        dr = cmd1.ExecuteReader
        While dr.Read = True
            ComboBox1.Items.Add(dr.GetValue(0).ToString)
        End While
        dr.Close()
        conn1.Close()
    End Sub

    Public Sub addtax1()
        Dim conn1 As New SqlCeConnection
        Dim cmd1 As SqlCeCommand
        conn1.ConnectionString = My.Settings.Test11ConnectionString
        Dim stri As String = ""
        conn1.Open()
        cmd1 = New SqlCeCommand
        cmd1.Connection = conn1
        For i As Integer = 0 To TreeView1.Nodes.Count - 1
            If TreeView1.Nodes(i).Checked = True Then
                If TreeView1.Nodes(i).Text = "" Then Continue For

                Try
                    ' Any existing mapping for the payee is deleted first so the insert replaces
                    ' it. Errors from the delete are ignored.
                    cmd1.CommandText = "delete from tax1 where payee=@payee"
                    cmd1.Parameters.Clear()
                    cmd1.Parameters.AddWithValue("@payee", TreeView1.Nodes(i).Text)
                    cmd1.ExecuteNonQuery()
                Catch ex As Exception
                End Try
                cmd1.CommandText = "insert into tax1 (payee,tax) values(@payee,@tax)"
                cmd1.Parameters.Clear()
                cmd1.Parameters.AddWithValue("@payee", TreeView1.Nodes(i).Text)
                cmd1.Parameters.AddWithValue("@tax", ComboBox1.SelectedItem.ToString)
                cmd1.ExecuteNonQuery()
                ' Records each written node index, in ascending order, as a comma-terminated list
                ' such as "1,3,".
                stri = stri + i.ToString + ","
            End If
        Next
        conn1.Close()
        Try
            Dim words As String() = stri.Split(New Char() {","c})
            ' Split leaves an empty last element after the trailing comma, so the loop stops at
            ' Length - 2.
            For j As Integer = 0 To words.Length - 2
                ' Each earlier removal shifts later nodes down by one, hence the "- j". For
                ' "1,3,", node 1 is removed, then index 3 - 1 = 2, which is the original node 3.
                TreeView1.Nodes.RemoveAt(Convert.ToInt32(words(j)) - j)

            Next
        Catch ex As Exception
        End Try
        Try
            ' After removals, e.g. eleven nodes left, a blank last node (index Count - 1) is
            ' removed.
            If TreeView1.Nodes.Count < 12 Then
                Dim k As Integer = TreeView1.Nodes.Count - 1
                If TreeView1.Nodes(k).Text = "" Then
                    TreeView1.Nodes.RemoveAt(k)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub taxr1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Map Vendors with Tax Provisions"
        loadcategory1()
        loadvendors()
        ' Without any provision there is nothing to assign, so Button1 stays disabled.
        If ComboBox1.Items.Count < 1 Then
            MsgBox("Please add Tax Provisions(Add -> Tax Provisions)", MsgBoxStyle.OkOnly, "My Money Manager")
            Me.Button1.Enabled = False
        Else

            Try
                ComboBox1.SelectedIndex = 0
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Items.Count < 1 Then
            MsgBox("Please Add Tax Provisions (Add -> Tax Provisions)", MsgBoxStyle.OkOnly, "Manage My Money Information")

        Else
            If ComboBox1.SelectedItem.ToString = "" Then
                MsgBox("Please Select Tax Provision", MsgBoxStyle.Information, "Manage My Money Information")
            Else
                ' The mappings are written and their nodes removed before updateall runs. The
                ' remaining nodes are then unchecked.
                addtax1() : Dim dd As New TransactionManager : dd.updateall()

                For i As Integer = 0 To TreeView1.Nodes.Count - 1
                    TreeView1.Nodes(i).Checked = False
                Next
                MsgBox("Tax Provisions updated", MsgBoxStyle.Information, "Manage My Money Information")
            End If
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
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
