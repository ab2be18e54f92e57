' Shows the rules1 table in a grid and loads it when the form opens. Clicking the fifth column
' deletes matching rows from the database and then refills the grid. The link shows the rulesall1
' form inside MDIParent1.
Imports System.Data.SqlServerCe

Public Class rules1

    Private Sub rules1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Rules1TableAdapter.Fill(Me.DataSet1.rules1)

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Try

            ' Column index 4 is the fifth column; a RowIndex of -1 is the header row, so header
            ' clicks are skipped.
            If e.ColumnIndex = 4 AndAlso e.RowIndex >= 0 Then
                ' Cell 2 gives the category and cell 1 the payee. A null cell makes ToString
                ' throw, and the catch shows that message.
                deletecol1(DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString, DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString)
                Me.Rules1TableAdapter.Fill(Me.DataSet1.rules1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString)

        End Try

    End Sub
    Sub deletecol1(ByVal str1 As String, ByVal str2 As String)
        Using ceconnection As New SqlCeConnection
            ceconnection.ConnectionString = My.Settings.Test11ConnectionString
            ceconnection.Open()
            Dim cmd As New SqlCeCommand
            cmd.Connection = ceconnection
            ' Deletes every row whose category and payee both match, so duplicates all go.
            cmd.CommandText = "delete from rules1 where category=@category and payee=@payee"
            cmd.Parameters.AddWithValue("@category", str1)
            cmd.Parameters.AddWithValue("@payee", str2)
            cmd.ExecuteNonQuery()
            ceconnection.Close()
        End Using

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try

            ' Any error from Close is ignored, so the form is still shown afterward.
            rulesall1.Close()
        Catch ex As Exception

        End Try
        rulesall1.MdiParent = MDIParent1
        rulesall1.Show()
    End Sub
End Class
