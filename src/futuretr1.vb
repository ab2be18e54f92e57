Public Class futuretr1
    ''' <summary>
    ''' Fills tr11 with the grid unbound. Under Mono a bound grid mishandles rows added to its
    ''' list while it is bound: the list's position change reaches the grid before the row does,
    ''' so the grid adds blank rows of its own and loses the real ones.
    ''' </summary>
    Private Sub fill1()
        Me.DataGridView1.DataSource = Nothing
        Me.Tr11TableAdapter.Fill(Me.DataSet1.tr11)
        Me.DataGridView1.DataSource = Me.Tr11BindingSource
    End Sub

    Private Sub futuretr1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fill1()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Me.Tr11BindingSource.EndEdit()
            Me.Tr11TableAdapter.Update(Me.DataSet1.tr11)
            ' The rules give the planned rows their category, tax description and essentials.
            Dim obj As New TransactionManager
            obj.update1()
            fill1()
            MsgBox("Future Transactions Updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("error connecting to database. " & ex.Message, MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' A blank row to fill in, added with the grid unbound for the reason given at fill1.
        Me.DataGridView1.DataSource = Nothing
        Me.DataSet1.tr11.Rows.Add(Me.DataSet1.tr11.NewRow())
        Me.DataGridView1.DataSource = Me.Tr11BindingSource
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Column 6 is the Delete button; cell 5 is the hidden id.
        If e.ColumnIndex = 6 AndAlso e.RowIndex >= 0 Then
            Dim obj As New TransactionManager
            obj.deletecol1(CInt(DataGridView1.Rows(e.RowIndex).Cells(5).Value))
            fill1()
        End If
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Date must be in mm/dd/yyyy format" & vbCrLf & "Expense and Income must be numbers", MsgBoxStyle.Information, "Information")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim ch1 As New contexthelp1
        Dim hp1 As New helpall1
        ch1.RichTextBox1.Text = hp1.goalsall1
        ch1.ShowDialog()
    End Sub
End Class
