' Shows the friendsall1 table in a grid filled by a table adapter, and lets the user save edits,
' delete rows and open related forms. Saving pushes DataSet1 changes back through the adapter and
' then refills. Deleting bypasses the dataset: a SQL delete runs by the id in cell 0, then the row
' index goes to grid1.drop1. Link labels reopen two other forms as MDI children or show a help
' dialog, and each action reports errors in a message box.
Imports System.Data.SqlServerCe

Public Class friendsall1

    Private Sub friendsall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grid1.newrow1(Me.DataGridView1)
        ' Fill replaces the table's rows with what the database holds; it runs after grid1.newrow1
        ' has been given the grid.
        Me.Friendsall1TableAdapter.Fill(Me.DataSet1.friendsall1)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            grid1.end1(Me.DataGridView1)
            ' Update writes added, changed and deleted rows of DataSet1; the refill then reloads
            ' the table from the database. A failure at any step jumps to the catch and skips the
            ' later steps.
            Me.Friendsall1TableAdapter.Update(Me.DataSet1.friendsall1)
            Me.Friendsall1TableAdapter.Fill(Me.DataSet1.friendsall1)
            MsgBox("Buddy list updated", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox("Error updating buddy list.", MsgBoxStyle.Information, "Information")
        End Try
    End Sub
    ''' <summary>
    ''' Deletes straight from the database, not from DataSet1, so the caller must take the row out of
    ''' the grid.
    ''' </summary>
    Public Sub deletecol1(ByVal id As Integer)
        Using con As New SqlCeConnection
            con.ConnectionString = My.Settings.Test11ConnectionString
            con.Open()
            Dim cmd As New SqlCeCommand
            cmd.Connection = con
            cmd.CommandText = "delete from friendsall1 where id=@id"
            cmd.Parameters.AddWithValue("@id", id)
            ' An id with no matching row deletes nothing and raises no error.
            cmd.ExecuteNonQuery()
            con.Close()
        End Using
    End Sub
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try
            If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then

                ' Column 3 is the Delete button column, and cell 0 holds the hidden id. A header
                ' click gives RowIndex -1, so it is skipped.
                deletecol1(CInt(DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString()))
                ' This runs only if the delete succeeded. A null id cell, as on a new row, throws
                ' first and the row stays.
                grid1.drop1(Me.DataGridView1, e.RowIndex)
            End If


        Catch ex As Exception
            MsgBox("Error deleting buddy.", MsgBoxStyle.Information, "Information")
        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Handling this event stops the grid from showing its own error dialog.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        MsgBox("Error", MsgBoxStyle.Information, "Information")

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Closing the default instance first means Show below opens it anew; a failed close is
            ' ignored.
            friendstradd1.Close()
        Catch ex As Exception

        End Try

        friendstradd1.MdiParent = MDIParent1
        friendstradd1.Show()

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            friendsimporttr1.Close()
        Catch ex As Exception

        End Try

        friendsimporttr1.MdiParent = MDIParent1
        friendsimporttr1.Show()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Fresh help objects are built on each click, and ShowDialog blocks until the dialog is
        ' closed.
        Dim ch1 As New contexthelp1
        Dim hp1 As New helpall1
        ch1.RichTextBox1.Text = hp1.getbuddysplitall1
        ch1.ShowDialog()
    End Sub
End Class
