''' <summary>
''' Edits the planned transactions in tr11 through a grid prepared by grid1. Button1 saves, then
''' lets TransactionManager.update1 apply the rules, then refills so the grid shows what the rules
''' wrote. The Delete column deletes by id through TransactionManager.deletecol1, then drops the row
''' only from the grid's table. The link opens the goals help text.
''' </summary>
Public Class futuretr1
    Private Sub futuretr1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grid1.newrow1(Me.DataGridView1)
        Me.Tr11TableAdapter.Fill(Me.DataSet1.tr11)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            grid1.end1(Me.DataGridView1)
            Me.Tr11TableAdapter.Update(Me.DataSet1.tr11)
            ' The rules give the planned rows their category, tax description and essentials.
            Dim obj As New TransactionManager
            ' update1 runs after Update so the rules see the saved rows. The fill runs after
            ' update1 so the grid shows its results.
            obj.update1()
            Me.Tr11TableAdapter.Fill(Me.DataSet1.tr11)
            MsgBox("Future Transactions Updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("error connecting to database. " & ex.Message, MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 6 is the Delete button; cell 5 is the hidden id.
        If e.ColumnIndex = 6 AndAlso e.RowIndex >= 0 Then
            Dim obj As New TransactionManager
            ' The id is taken from hidden cell 5 and converted with CInt before the database
            ' delete.
            obj.deletecol1(CInt(DataGridView1.Rows(e.RowIndex).Cells(5).Value))
            ' drop1 is used instead of a refill, so unsaved edits in other rows survive.
            grid1.drop1(Me.DataGridView1, e.RowIndex)
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Date must be in mm/dd/yyyy format" & vbCrLf & "Expense and Income must be numbers", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim ch1 As New contexthelp1
        Dim hp1 As New helpall1
        ch1.RichTextBox1.Text = hp1.goalsall1
        ' The help window is modal; this form waits until it closes.
        ch1.ShowDialog()
    End Sub
End Class
