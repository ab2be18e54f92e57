''' <summary>
''' Imports daily security prices from a comma-separated file into secdata1. Button1 only puts the
''' chosen path into TextBox1. Button2 reads every line and converts the three price fields and the
''' date. It then inserts one row per line through a single reused command and reports how many rows
''' were inserted.
''' </summary>
Public Class seci1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlg1 As New OpenFileDialog

        With dlg1
            .Title = "Please select the csv file"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Filter = "csv files | *.csv"
        End With

        If dlg1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = dlg1.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Checked before the connection opens, so a blank or missing path opens nothing.
        If Not IO.File.Exists(TextBox1.Text) Then
            MsgBox("Please select the csv file.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        Dim cnt1 As Integer = 0
        Using sqlconn1 As New SqlServerCe.SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlServerCe.SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = "Insert into secdata1(code1,sec1,eod1,high1,low1,date1) values(@code1,@sec1,@eod1,@high1,@low1,@date1)"
            For Each line1 As String In IO.File.ReadAllLines(TextBox1.Text)
                ' Columns: code, name, close, high, low, date. A header or any line whose
                ' prices or date cannot be read is skipped.
                Try
                    ' Split ignores quotes, so a name holding a comma shifts the later fields, and
                    ' such a line normally fails conversion and is skipped.
                    Dim f() As String = Split(line1, ",")
                    ' All conversions run before any parameter is set, so a bad line never reaches
                    ' the insert; they use the current culture's number and date formats.
                    Dim v1 As Double = Convert.ToDouble(Trim(f(2)))
                    Dim v2 As Double = Convert.ToDouble(Trim(f(3)))
                    Dim v3 As Double = Convert.ToDouble(Trim(f(4)))
                    Dim d1 As Date = Convert.ToDateTime(Trim(f(5)))
                    sqlcmd1.Parameters.Clear()
                    sqlcmd1.Parameters.AddWithValue("@code1", Trim(f(0)))
                    sqlcmd1.Parameters.AddWithValue("@sec1", Trim(f(1)))
                    sqlcmd1.Parameters.AddWithValue("@eod1", v1)
                    sqlcmd1.Parameters.AddWithValue("@high1", v2)
                    sqlcmd1.Parameters.AddWithValue("@low1", v3)
                    sqlcmd1.Parameters.AddWithValue("@date1", d1)
                    sqlcmd1.ExecuteNonQuery()
                    ' Raised only after ExecuteNonQuery succeeds, so skipped lines and failed
                    ' inserts are not counted.
                    cnt1 = cnt1 + 1
                Catch ex As Exception
                End Try
            Next
            sqlconn1.Close()
        End Using
        ' Shown even when no row was imported, for example "0 records imported."
        MsgBox(cnt1 & " records imported.", MsgBoxStyle.Information, "Information")
    End Sub
End Class
