''' <summary>
''' Edits the account table tbalances11 in DataGridView1 through its TableAdapter. Load fills the
''' table, Button2 adds a blank row, and Button1 writes all pending changes back in one Update.
''' </summary>
Public Class accounts1
    Private Sub accounts1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This handler is added on top of DataGridView1_DataError, which the Handles clause
        ' already wires, so a data error reaches both.
        AddHandler DataGridView1.DataError, AddressOf grid1.error1
        grid1.nosort1(DataGridView1)
        Me.Tbalances11TableAdapter.Fill(Me.DataSet1.tbalances11)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            ' Any exception from Update is reported as the name rule, whatever its cause.
            Me.Tbalances11TableAdapter.Update(Me.DataSet1.tbalances11)
            MsgBox("Accounts updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("Account name must be given and unique", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    ''' <summary>
    ''' Adds an account row for the user to fill in and save with Update. calcallbal1.updateaccts
    ''' reads date1 of every account, so it starts today with balance 0.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            ' If adding the blank row throws, the user is asked to name the pending new row before
            ' adding another.
            Me.DataSet1.tbalances11.Addtbalances11Row("", "", "", 0, Now.Date)
        Catch ex As Exception
            MsgBox("Please name the new account first", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Account name should not be empty or repeated" & vbCrLf & _
               "Balance must be a number and date in mm/dd/yyyy format", MsgBoxStyle.Information, "Information")
    End Sub
End Class
