''' <summary>
''' Extracts a chosen zip archive into a chosen folder with the Ionic.Zip library. Button1 and
''' Button2 only fill the two text boxes. Button3 reads the archive and writes out every entry,
''' replacing existing files of the same name without asking.
''' </summary>
Public Class zip1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlg1 As New OpenFileDialog
        With dlg1
            .Title = "Please select the zip file"
            .Filter = "zip files | *.zip"
        End With
        If dlg1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = dlg1.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dlg1 As New FolderBrowserDialog
        If dlg1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox2.Text = dlg1.SelectedPath
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' An empty or wrong path in either box throws, and the catch below shows its message;
            ' Using disposes the archive whether extraction succeeds or fails.
            Using zip As Ionic.Zip.ZipFile = Ionic.Zip.ZipFile.Read(TextBox1.Text)
                zip.ExtractAll(TextBox2.Text, Ionic.Zip.ExtractExistingFileAction.OverwriteSilently)
            End Using
            MsgBox("Files extracted", MsgBoxStyle.Information, "Information")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Information")
        End Try
    End Sub

End Class
