''' <summary>
''' Imports a chosen QIF file into a chosen account, then shows the refreshed transaction list. On
''' load the culture is set and ComboBox1 is filled with account names. Button1 only puts the picked
''' path into TextBox1. Button2 passes the path and the account to qifall1.readfile1, runs
''' TransactionManager.updateall and reopens transall1 under MDIParent1, with one message covering a
''' failure anywhere in that chain.
''' </summary>
Public Class qifimport1

    Private Sub qifimport1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' QIF dates are month/day/year, as upload1 reads them.
        Windows.Forms.Application.CurrentCulture = New System.Globalization.CultureInfo("en-US", True)
        Dim f12 As New qifall1
        f12.loadaccounts1(ComboBox1)
        ' Selecting only when items exist avoids an out-of-range error on an empty list; the text
        ' then stays empty.
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlg1 As New OpenFileDialog
        With dlg1
            .Title = "Please select the QIF file"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Filter = "qif files | *.qif"
        End With

        If dlg1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = dlg1.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Cursor = Cursors.WaitCursor
        Try
            Dim q1 As New qifall1
            q1.readfile1(TextBox1.Text, "", ComboBox1.Text)

            Dim c1 As New TransactionManager
            ' Runs only after readfile1 returns; if the read throws, this is skipped and the catch
            ' below reports it.
            c1.updateall()

            Try
                ' Closing any open transall1 first lets the next reference create a new default
                ' instance that loads the new rows; a failure here is ignored.
                transall1.Close()
            Catch ex As Exception
            End Try
            transall1.MdiParent = MDIParent1
            transall1.Show()
        Catch ex As Exception
            MsgBox("Error reading file. All transactions may not be imported.", MsgBoxStyle.Information, "Information")
        End Try
        ' Placed after the Try, so the cursor comes back on success and on a handled failure
        ' alike.
        Me.Cursor = Cursors.Arrow
    End Sub
End Class
