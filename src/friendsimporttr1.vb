''' <summary>
''' Copies chosen bank transactions from tr1 into friendstr1 under one friend. loadfriends1 fills
''' the combo from friendsall1 by name, and loadtransactions1 shows tr1 newest first. Button1
''' inserts one friendstr1 row for each grid row whose first cell is checked, then reloads the grid,
''' which clears the checks, and reports the count.
''' </summary>
Public Class friendsimporttr1

    Public Sub loadfriends1()
        ComboBox1.Items.Clear()
        Using con As New SqlServerCe.SqlCeConnection
            con.ConnectionString = My.Settings.Test11ConnectionString
            con.Open()
            Dim cmd As New SqlServerCe.SqlCeCommand("select name from friendsall1 order by name", con)
            Dim dr As SqlServerCe.SqlCeDataReader = cmd.ExecuteReader
            While dr.Read = True
                ComboBox1.Items.Add(dr.GetValue(0).ToString)
            End While
            dr.Close()
            con.Close()
        End Using
    End Sub

    Public Sub loadtransactions1()
        Dim obj As New TransactionManager
        obj.LoadDataGridView(DataGridView1, "select payee as Payee, date as Date, amount as Amount, credit1 as Credit from tr1 order by date desc")
    End Sub

    Private Sub friendsimporttr1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadfriends1()
        loadtransactions1()
        ' With no friends, SelectedIndex stays -1 and Button1 stops at its first check with a
        ' message.
        If ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.SelectedIndex < 0 Then
            MsgBox("Please add Friends (Buddy Split -> My Friends)", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' EndEdit commits a check box still being edited, so the last click counts.
        DataGridView1.EndEdit()
        Dim n As Integer = 0
        Using con As New SqlServerCe.SqlCeConnection
            con.ConnectionString = My.Settings.Test11ConnectionString
            con.Open()
            ' The friend goes to payee; the transaction's payee becomes the description.
            Dim cmd As New SqlServerCe.SqlCeCommand("insert into friendstr1 (payee,date,amount,credit1,description) values(@payee,@date,@amount,@credit1,@description)", con)
            For Each r As DataGridViewRow In DataGridView1.Rows
                ' Cell 0 is read as the check box. Convert.ToBoolean gives False for a cell never
                ' clicked, which holds Nothing.
                If Convert.ToBoolean(r.Cells(0).Value) Then
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@payee", ComboBox1.SelectedItem.ToString)
                    ' Cells are read by the aliased names from loadtransactions1 (Date, Amount,
                    ' Credit, Payee), not by tr1's column names.
                    cmd.Parameters.AddWithValue("@date", r.Cells("Date").Value)
                    cmd.Parameters.AddWithValue("@amount", r.Cells("Amount").Value)
                    cmd.Parameters.AddWithValue("@credit1", r.Cells("Credit").Value)
                    cmd.Parameters.AddWithValue("@description", r.Cells("Payee").Value)
                    cmd.ExecuteNonQuery()
                    ' n counts only inserted rows. For example, three checked rows give "3
                    ' transactions imported for …".
                    n = n + 1
                End If
            Next
            con.Close()
        End Using
        ' The rows stay in tr1, so the reloaded grid still lists them, unchecked.
        loadtransactions1()
        MsgBox(n & " transactions imported for " & ComboBox1.SelectedItem.ToString, MsgBoxStyle.Information, "Information")
    End Sub

End Class
