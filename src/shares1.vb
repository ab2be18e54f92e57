''' <summary>
''' A Windows form for editing a grid of securities bound to the securities1 table of DataSet1. On
''' load it fills the exchange data, prepares the grid through grid1.newrow1 and
''' sharesclass1.loadsec1, then fills the securities. Saving happens from Button1 or on closing. It
''' first checks each row that has a sale date in column 7 for a valid buy date in column 6 that is
''' not later. It then calls grid1.end1, writes the changes through the table adapter and refills.
''' Clicking column 10 deletes that row's record by its column 0 value, then drops it from the grid.
''' </summary>
Public Class shares1
    Private Sub shares1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' A cell with no value makes ToString throw, and the empty Catch then ends the whole
            ' check loop and carries on to the save.
            For i As Integer = 0 To DataGridView1.RowCount - 1
                If (IsDate(DataGridView1.Rows(i).Cells(7).Value.ToString)) Then
                    If Not (IsDate(DataGridView1.Rows(i).Cells(6).Value.ToString)) Then
                        MsgBox("Invalid or missing buy date.", MsgBoxStyle.Information, "Information")
                        e.Cancel = True
                        DataGridView1.Rows(i).Cells(6).Selected = True
                        Exit Sub
                    End If
                    ' Equal dates pass. A sale one day before the buy date is rejected, while a
                    ' sale on the same day is accepted.
                    If (Convert.ToDateTime(DataGridView1.Rows(i).Cells(7).Value.ToString)) < (Convert.ToDateTime(DataGridView1.Rows(i).Cells(6).Value.ToString)) Then
                        MsgBox("Sale date must be later than buy date.", MsgBoxStyle.Information, "Information")
                        e.Cancel = True
                        DataGridView1.Rows(i).Cells(6).Selected = True
                        Exit Sub
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
        ' Reached only when no row failed a check, since each failure exits first with e.Cancel
        ' set so the form stays open.
        Try
            grid1.end1(Me.DataGridView1)
            Me.Securities1TableAdapter.Update(Me.DataSet1.securities1)
            ' The refill after Update makes the grid show what the database now holds.
            Me.Securities1TableAdapter.Fill(Me.DataSet1.securities1)
        Catch ex As Exception
            ' Answering Yes lets the form close even though the save failed.
            If MsgBox("error updating table. " + ex.Message.ToString() + " Close anyway?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Information") = MsgBoxResult.No Then
                e.Cancel = True
            End If
        End Try
    End Sub

    Private Sub shares1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Exchange1TableAdapter.Fill(Me.DataSet1.exchange1)
        grid1.newrow1(Me.DataGridView1)
        Dim sharescls1 As New sharesclass1
        sharescls1.loadsec1()
        Me.Securities1TableAdapter.Fill(Me.DataSet1.securities1)
    End Sub

    ''' <summary>
    ''' Applies the same checks as closing, but a failure only shows a message and returns. Nothing
    ''' is selected and nothing is saved.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            For i As Integer = 0 To DataGridView1.RowCount - 1
                If (IsDate(DataGridView1.Rows(i).Cells(7).Value.ToString)) Then
                    If Not (IsDate(DataGridView1.Rows(i).Cells(6).Value.ToString)) Then
                        MsgBox("Please enter buy date.", MsgBoxStyle.Information, "Information")
                        Exit Sub
                    End If
                    If (Convert.ToDateTime(DataGridView1.Rows(i).Cells(7).Value.ToString)) < (Convert.ToDateTime(DataGridView1.Rows(i).Cells(6).Value.ToString)) Then
                        MsgBox("Sale date must be later than buy date.", MsgBoxStyle.Information, "Information")
                        Exit Sub
                    End If
                End If
            Next
        Catch ex As Exception

        End Try
        Try
            grid1.end1(Me.DataGridView1)
            Me.Securities1TableAdapter.Update(Me.DataSet1.securities1)
            Me.Securities1TableAdapter.Fill(Me.DataSet1.securities1)
        Catch ex As Exception
            MsgBox("error updating table. " + ex.Message.ToString(), MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If e.ColumnIndex = 10 Then
                Dim spvcls1 As New DatabaseWriter
                ' The row is deleted in the database at once. A header click gives row -1, which
                ' throws and is ignored by the Catch.
                spvcls1.deletecol1(CInt(DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString))
                ' The grid row is dropped only after the database delete returns. If deletecol1
                ' throws, the row stays visible.
                grid1.drop1(Me.DataGridView1, e.RowIndex)
            End If
        Catch ex As Exception
            ' Keeps header clicks silent, since their row index is negative.
            If e.RowIndex >= 0 Then
                MsgBox("error deleting row. " + ex.Message.ToString(), MsgBoxStyle.Information, "Information")
            End If

        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        ' The same message is shown for every grid data error, whatever its column or cause.
        MsgBox("Securities and quantity cannot be blank. Date must be in mm/dd/yyyy format.", MsgBoxStyle.Information, "Information")
    End Sub
End Class
