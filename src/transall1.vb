Public Class transall1

    Private Sub transall1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Pending edits are saved before the rules and tax assignments are reloaded. On an
            ' error the user chooses whether closing goes ahead.
            Me.Tr1TableAdapter.Update(Me.DataSet1.tr1)
            Dim c12 As New changetax1
            c12.loadtrrules1()
            c12.loadtrtax1()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            If MsgBox("error saving changes. " & ex.Message & " Close anyway?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Information") = MsgBoxResult.No Then
                e.Cancel = True
            End If
        End Try

    End Sub

    Private Sub transall1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        grid1.nosort1(DataGridView1)

        ' The lookup tables are filled before tr1 so the combo columns have their value lists when
        ' rows bind. A value missing from a list raises a grid DataError.
        Me.TaxTableAdapter.Fill(Me.DataSet1.tax)
        Me.Category1TableAdapter.Fill(Me.DataSet1.category1)
        Me.Tbalances11TableAdapter.Fill(Me.DataSet1.tbalances11)
        Dim c121 As New RuleUpdater
        ' This runs before tr1 is filled, so the grid loads rows after the update.
        c121.updateall()

        Me.Tr1TableAdapter.Fill(Me.DataSet1.tr1)

    End Sub

    ''' <summary>
    ''' Adds a transaction row to the grid, dated today on the first account, for the user to fill
    ''' in and save with Update. tr1 requires an account and a unique fitid; date1 is set as the
    ''' database default would (the adapter inserts every column), since Save Profile reads it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If Me.DataSet1.tbalances11.Rows.Count < 1 Then
            MsgBox("Please add accounts", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        Dim r1 As DataRow = Me.DataSet1.tr1.NewRow()
        r1("accounts1") = Me.DataSet1.tbalances11.Rows(0)("name1")
        r1("date") = Now.Date
        r1("date1") = Now
        r1("amount") = 0
        r1("credit1") = 0
        r1("fitid") = Guid.NewGuid().ToString()
        Me.DataSet1.tr1.Rows.Add(r1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try
            Me.Tr1TableAdapter.Update(Me.DataSet1.tr1)
            ' Added rows keep their temporary negative id until refilled, and a later Update of
            ' them would match no row.
            Me.Tr1TableAdapter.Fill(Me.DataSet1.tr1)

        Catch ex As Exception
            MsgBox("error connecting to database. " & ex.Message.ToString(), MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick


        Try

            ' Column 12 is the Delete button column, by its position in the designer's AddRange
            ' order. A header click has RowIndex -1 and is skipped.
            If e.ColumnIndex = 12 AndAlso e.RowIndex >= 0 Then
                Dim c1 As New TransactionManager
                c1.deletecol(CInt(DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString()))
                grid1.drop1(Me.DataGridView1, e.RowIndex)
            End If

        Catch ex As Exception
            MsgBox("error deleting the row. " & ex.Message, MsgBoxStyle.Information, "Information")
        End Try

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick


        Try

            If e.ColumnIndex = 5 Then
                ' The double-click leaves the cell in edit mode, and its edit box would overwrite
                ' the path chosen below when the edit ends.
                DataGridView1.EndEdit()
                Dim m1 As New frmmessage1
                m1.title1 = "Attachment Link Options"
                m1.FirstButtonText = "View"
                m1.SecondButtonText = "Attach"
                m1.MessageText = "Select View to view existing file or Attach to attach a new file."
                m1.settext1()
                ' Yes is treated as View and No as Attach.
                Select Case m1.ShowDialog
                    Case Windows.Forms.DialogResult.Yes
                        Try
                            System.Diagnostics.Process.Start(DataGridView1.Rows(e.RowIndex).Cells(5).Value.ToString())
                        Catch ex As Exception

                            MsgBox("Invalid file, please change the file location", MsgBoxStyle.Information, "Information")

                        End Try

                    Case Windows.Forms.DialogResult.No

                        Dim fi As New OpenFileDialog
                        With fi
                            .Title = "Please select the scanned image"
                            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
                        End With

                        If fi.ShowDialog = Windows.Forms.DialogResult.OK Then
                            ' Only the grid is changed here. The path is saved by Update or on
                            ' closing.
                            Me.DataGridView1.Rows(e.RowIndex).Cells(5).Value = fi.FileName
                            Me.Tr1BindingSource.EndEdit()
                        End If

                End Select

                Me.Button1.Focus()


            End If

            If e.ColumnIndex = 3 Then
                Dim ac1 As New addcategory1
                ac1.payee1 = DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString()
                ac1.accounts1 = DataGridView1.Rows(e.RowIndex).Cells(2).Value.ToString()

                ac1.category1 = DataGridView1.Rows(e.RowIndex).Cells(3).Value.ToString()

                ' These settings pass the current values into the dialog, and the dialog's choice
                ' is read back from them afterwards.
                My.Settings.category1 = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(3).Value)
                My.Settings.account1 = Convert.ToString(DataGridView1.Rows(e.RowIndex).Cells(2).Value)
                My.Settings.Save()

                If ac1.payee1.Length > 0 Then
                    ac1.ShowDialog()
                    DataGridView1.Rows(e.RowIndex).Cells(3).Value = My.Settings.category1
                    DataGridView1.Rows(e.RowIndex).Cells(2).Value = My.Settings.account1
                    My.Settings.account1 = ""
                    My.Settings.category1 = ""
                    My.Settings.Save()
                End If

            End If

            If e.ColumnIndex = 2 Then
                Dim ac1 As New addcategory1
                ac1.payee1 = DataGridView1.Rows(e.RowIndex).Cells(1).Value.ToString()

                ac1.id = Convert.ToInt32(DataGridView1.Rows(e.RowIndex).Cells(0).Value.ToString())

                ' Only the account is read back from this dialog.
                ac1.Button1.Enabled = False
                ac1.ComboBox1.Enabled = False

                If ac1.payee1.Length > 0 Then
                    ac1.ShowDialog()
                    DataGridView1.Rows(e.RowIndex).Cells(2).Value = My.Settings.account1
                    My.Settings.account1 = ""
                    My.Settings.Save()
                End If

            End If

        Catch ex As Exception

        End Try


    End Sub
End Class
