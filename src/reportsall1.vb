''' <summary>
''' Runs one of four spending reports chosen by report1, which the caller sets before the form
''' loads. Load titles the window from it. Button1 builds that report's query, fills DataGridView1
''' for the range of the two pickers, then hands the grid to ReportBuilder. ReportBuilder draws a
''' chart for two of the reports and, for every report, writes report1.html in the program's folder.
''' The column order of each query is what ReportBuilder reads.
''' </summary>
Public Class reportsall1
    ''' <summary>
    ''' Must equal one of the four names exactly; any other value leaves the title unchanged and
    ''' gives Button1 an empty query.
    ''' </summary>
    Public report1 As String = ""

    Private Sub reportsall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If report1 = "Top Spending" Then
            Me.Text = "Spending Analyzer"
        ElseIf report1 = "BVA" Then
            Me.Text = "Budgets"
        ElseIf report1 = "Tax Analysis" Then
            Me.Text = "Tax Analysis"
        ElseIf report1 = "Potential Savings" Then
            Me.Text = "My Potential Savings"
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim str1 As String = ""
        ' Passed last to writefile1: it stays "var" for Tax Analysis and Potential Savings and
        ' becomes the report name for the two charted reports.
        Dim c1 As String = "var"
        If report1 = "Top Spending" Then
            ' Column 0 is the name and column 3 the share in percent, as drawimage1 reads them.
            str1 = "Select category as Category,round(sum(amount),2) as Expense,count(*) as Transactions,round(sum(amount)*100/(Select sum(amount) from tr1 where date between @date1 and @date2 and amount > 0),2) as Share from tr1 where date between @date1 and @date2 and amount > 0 group by category order by sum(amount) desc"
            c1 = report1
        ElseIf report1 = "BVA" Then
            ' Columns 0 to 2 are the name, the expense and the budget, as drawbudget1 reads them.
            str1 = "Select category1.category as Category,coalesce(sum(tr1.amount),0) as Expense,category1.budget as Budget from category1 left join tr1 on tr1.category=category1.category and tr1.date between @date1 and @date2 group by category1.category,category1.budget having category1.budget > 0 or sum(tr1.amount) > 0 order by category1.category"
            c1 = report1
        ElseIf report1 = "Tax Analysis" Then
            ' Rows with an empty description are left out; each description gets its expense and
            ' its credit1 total side by side.
            str1 = "Select description as Tax,round(sum(amount),2) as Expense,round(sum(credit1),2) as Credit from tr1 where date between @date1 and @date2 and description <> '' group by description order by description"
        ElseIf report1 = "Potential Savings" Then
            ' Only positive amounts marked 'Non Essential' count, summed per payee and category
            ' and listed largest first.
            str1 = "Select payee as Vendor,category as Category,round(sum(amount),2) as Expense from tr1 where date between @date1 and @date2 and essentials1 = 'Non Essential' and amount > 0 group by payee,category order by sum(amount) desc"
        End If

        Using con As New System.Data.SqlServerCe.SqlCeConnection
            con.ConnectionString = My.Settings.Test11ConnectionString
            Dim cmd As New System.Data.SqlServerCe.SqlCeCommand
            cmd.Connection = con
            cmd.CommandText = str1
            ' Both ends are date-only values, and BETWEEN includes both of them.
            cmd.Parameters.AddWithValue("@date1", DateTimePicker1.Value.Date)
            cmd.Parameters.AddWithValue("@date2", DateTimePicker2.Value.Date)
            Dim dt As New DataTable
            Dim da As New System.Data.SqlServerCe.SqlCeDataAdapter(cmd)
            ' Fill opens the closed connection itself and closes it again, so con is never opened
            ' here.
            da.Fill(dt)
            DataGridView1.DataSource = dt
        End Using

        ' The grid rather than dt is passed on, so ReportBuilder reads the rows as the grid holds
        ' them.
        Dim obj As New ReportBuilder
        Dim folder1 As String = Application.StartupPath
        If report1 = "Top Spending" Then
            obj.drawimage1(DataGridView1, folder1)
        ElseIf report1 = "BVA" Then
            obj.drawbudget1(DataGridView1, folder1)
        End If
        ' Written for every report, after any chart has been drawn into the same folder.
        obj.writefile1(DataGridView1, folder1 & "\report1.html", DateTimePicker1.Value.Date, DateTimePicker2.Value.Date, c1)
    End Sub

End Class
