''' <summary>
''' Splits one expense into two, or merges several into one, inside tr1. loadtrans1 loads every tr1
''' row and filters it by the two date pickers. chosen1 collects the checked rows, and checkrows1
''' rejects credits and a blank vendor. runsql1 runs one parameterised statement on its own
''' connection. Both actions insert a row with the vendor from ComboBox1, the date from
''' DateTimePicker3 and a fitid of qifall1.getidcnt1 plus one, then run updateall and reload.
''' </summary>
Public Class mergesplit1
    Private Sub mergesplit1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The start picker defaults to one month before today.
        DateTimePicker1.Value = Today.AddMonths(-1)
        Dim vl1 As New VendorLoader
        vl1.loadvendors(ComboBox1)
        loadtrans1()
    End Sub

    Public Sub loadtrans1()
        Dim obj As New TransactionManager
        ' The cast that follows needs LoadDataGridView to bind a DataTable. The filter keeps dates
        ' from the start day up to, but not including, the day after the end picker. With pickers
        ' on 1 and 31 March, everything from March 1 00:00 through March 31 23:59 shows.
        obj.LoadDataGridView(DataGridView1, "Select id, date, payee, amount, credit1, accounts1 from tr1 order by date")
        ' LoadDataGridView takes no parameters, so the date range filters the loaded rows.
        CType(DataGridView1.DataSource, DataTable).DefaultView.RowFilter = String.Format(System.Globalization.CultureInfo.InvariantCulture, _
            "date >= #{0:MM/dd/yyyy}# and date < #{1:MM/dd/yyyy}#", DateTimePicker1.Value.Date, DateTimePicker2.Value.Date.AddDays(1))
        For Each c As DataGridViewColumn In DataGridView1.Columns
            ' Only the Column1 check box stays editable.
            c.ReadOnly = c IsNot Column1
        Next
    End Sub

    ''' <summary>
    ''' The rows whose Select box is checked.
    ''' </summary>
    Private Function chosen1() As List(Of DataGridViewRow)
        ' EndEdit commits a pending check so the last click counts.
        DataGridView1.EndEdit()
        Dim rows1 As New List(Of DataGridViewRow)
        For Each row1 As DataGridViewRow In DataGridView1.Rows
            ' Rows never clicked hold Nothing and are skipped.
            If row1.Cells(Column1.Index).Value IsNot Nothing AndAlso CBool(row1.Cells(Column1.Index).Value) Then rows1.Add(row1)
        Next
        Return rows1
    End Function

    Private Function value1(ByVal row1 As DataGridViewRow, ByVal name1 As String) As Double
        ' A null amount or credit counts as 0, so the checks and the sum below never convert
        ' DBNull.
        If IsDBNull(row1.Cells(name1).Value) Then Return 0
        Return CDbl(row1.Cells(name1).Value)
    End Function

    Private Sub runsql1(ByVal str1 As String, ByVal ParamArray values() As Object)
        Using c1 As New SqlServerCe.SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlServerCe.SqlCeCommand
            sc1.Connection = c1
            sc1.CommandText = str1
            ' Names follow position: the first value becomes @p0 and the second @p1, matching the
            ' @p0…@p5 in the SQL texts.
            For i As Integer = 0 To values.Length - 1
                sc1.Parameters.AddWithValue("@p" & i, values(i))
            Next
            sc1.ExecuteNonQuery()
            c1.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Only expenses can be merged or split: a row with a credit, or without an expense, stops it.
    ''' </summary>
    Private Function checkrows1(ByVal rows1 As List(Of DataGridViewRow)) As Boolean
        For Each row1 As DataGridViewRow In rows1
            ' A row passes only with credit 0 and amount above 0. For example, amount 25 with
            ' credit 0 passes, while credit 10, or amount 0, stops the action.
            If value1(row1, "credit1") <> 0 Or value1(row1, "amount") <= 0 Then
                MsgBox("Merge or split does not work for credit amounts", MsgBoxStyle.Information, "Information")
                Return False
            End If
        Next
        ' The vendor may be typed text, so only a blank entry is rejected.
        If Trim(ComboBox1.Text) = "" Then
            MsgBox("Please select or add a vendor", MsgBoxStyle.Information, "Information")
            Return False
        End If
        Return True
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        loadtrans1()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim rows1 As List(Of DataGridViewRow) = chosen1()
        ' A split needs exactly one checked row.
        If rows1.Count <> 1 Then
            MsgBox("Please select one transaction to split", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        If Not checkrows1(rows1) Then Exit Sub
        Dim row1 As DataGridViewRow = rows1(0)
        Dim amount1 As Double = value1(row1, "amount")
        ' IsNumeric runs first, so OrElse stops before CDbl can fail on text. With amount 100, a
        ' split of 30 passes; 0 and 100 are both rejected.
        If Not IsNumeric(TextBox1.Text) OrElse CDbl(TextBox1.Text) <= 0 OrElse CDbl(TextBox1.Text) >= amount1 Then
            MsgBox("Split amount must be more than 0 and less than the transaction amount", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' The split part leaves the transaction and becomes a new expense of the chosen vendor and date.
        runsql1("Update tr1 set amount=@p0 where id=@p1", amount1 - CDbl(TextBox1.Text), CInt(row1.Cells("id").Value))
        Dim obj As New TransactionManager
        ' The new row's fitid is getidcnt1 plus one, stored as text.
        Dim obq1 As New qifall1
        ' The split part keeps the original row's account, with credit1 set to 0.
        runsql1("Insert into tr1 (payee,date,amount,credit1,accounts1,fitid) values(@p0,@p1,@p2,@p3,@p4,@p5)", _
                Trim(ComboBox1.Text), DateTimePicker3.Value.Date, CDbl(TextBox1.Text), 0, row1.Cells("accounts1").Value.ToString(), CStr(obq1.getidcnt1 + 1))
        ' updateall runs after the new row exists, so it covers that row too.
        obj.updateall()
        loadtrans1()
        MsgBox("Transaction Split", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim rows1 As List(Of DataGridViewRow) = chosen1()
        ' A merge needs at least two checked rows.
        If rows1.Count < 2 Then
            MsgBox("Please select two or more transactions to merge", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        If Not checkrows1(rows1) Then Exit Sub
        ' One expense of the chosen vendor and date replaces the selected ones, in the account of
        ' the first of them.
        Dim total1 As Double = 0
        ' amount values are summed; for example, 12.50 and 7.50 give one row of 20.00.
        For Each row1 As DataGridViewRow In rows1
            total1 = total1 + value1(row1, "amount")
        Next
        Dim obj As New TransactionManager
        Dim obq1 As New qifall1
        runsql1("Insert into tr1 (payee,date,amount,credit1,accounts1,fitid) values(@p0,@p1,@p2,@p3,@p4,@p5)", _
                Trim(ComboBox1.Text), DateTimePicker3.Value.Date, total1, 0, rows1(0).Cells("accounts1").Value.ToString(), CStr(obq1.getidcnt1 + 1))
        For Each row1 As DataGridViewRow In rows1
            ' The originals are removed by id through deletecol, only after the merged row is
            ' inserted.
            obj.deletecol(CInt(row1.Cells("id").Value))
        Next
        obj.updateall()
        ' The reload shows the new row and clears the checks.
        loadtrans1()
        MsgBox("Transactions Merged", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim ch1 As New contexthelp1
        Dim hp1 As New helpall1
        ch1.RichTextBox1.Text = hp1.mergesplittransall1
        ch1.ShowDialog()
    End Sub
End Class
