''' <summary>
''' Imports end-of-day prices from an exchange bhavcopy CSV into secdata1, one row per data line,
''' which DatabaseWriter.loadtbl1 uses to price held stocks. Button1 only puts the chosen path in
''' TextBox1. Button2 reads the header to find each column, then inserts every line whose fields
''' parse and counts the rows written.
''' </summary>
Public Class bsenseimport1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim dlg1 As New OpenFileDialog

        With dlg1
            .Title = "Please select the BSE or NSE bhavcopy csv file"
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            .Filter = "csv files | *.csv"
        End With

        If dlg1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = dlg1.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The path is checked here because Button1 can be skipped or the text edited by hand.
        If Not IO.File.Exists(TextBox1.Text) Then
            MsgBox("Please select the bhavcopy file.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        Dim lines1() As String = IO.File.ReadAllLines(TextBox1.Text)
        Dim head1 As New List(Of String)
        ' Headers are trimmed and upper-cased, so spacing and case in the file do not matter. An
        ' empty file gives one blank header and is rejected below.
        For Each h As String In Split(If(lines1.Length > 0, lines1(0), ""), ",")
            head1.Add(UCase(Trim(h)))
        Next
        ' The header tells the exchange: BSE files have SC_CODE and SC_NAME (and TRADING_DATE in
        ' newer ones), NSE files SYMBOL and TIMESTAMP; the NSE symbol is kept as the name too.
        Dim code1, name1, date1 As Integer
        If head1.Contains("SC_CODE") Then
            code1 = head1.IndexOf("SC_CODE")
            name1 = head1.IndexOf("SC_NAME")
            ' IndexOf gives -1 for a missing column; without a date column every row is dated
            ' today.
            date1 = head1.IndexOf("TRADING_DATE")
        ElseIf head1.Contains("SYMBOL") Then
            code1 = head1.IndexOf("SYMBOL")
            name1 = code1
            date1 = head1.IndexOf("TIMESTAMP")
        Else
            MsgBox("This is not a BSE or NSE bhavcopy file.", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' If CLOSE, HIGH or LOW is missing, every line fails on f(-1) and the import reports 0
        ' records.
        Dim close1 As Integer = head1.IndexOf("CLOSE")
        Dim high1 As Integer = head1.IndexOf("HIGH")
        Dim low1 As Integer = head1.IndexOf("LOW")
        ' The invariant culture makes the period the decimal point whatever the Windows regional
        ' settings are.
        Dim inv1 As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        Dim cnt1 As Integer = 0
        Using sqlconn1 As New SqlServerCe.SqlCeConnection()
            sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
            sqlconn1.Open()
            Dim sqlcmd1 As New SqlServerCe.SqlCeCommand()
            sqlcmd1.Connection = sqlconn1
            sqlcmd1.CommandText = "Insert into secdata1(code1,sec1,eod1,high1,low1,date1) values(@code1,@sec1,@eod1,@high1,@low1,@date1)"
            ' Starting at 1 skips the header. Rows are appended with no check for existing ones,
            ' so importing the same file twice stores each price twice.
            For i As Integer = 1 To lines1.Length - 1
                ' A line whose prices or date cannot be read is skipped.
                Try
                    Dim f() As String = Split(lines1(i), ",")
                    Dim d1 As Date = Now.Date
                    If date1 > -1 Then
                        ' The bhavcopy date is day, month name and year, with a four- or two-digit
                        ' year. Anything else goes to Convert.ToDateTime in the current culture,
                        ' which throws on unreadable text and so skips the line.
                        If Not Date.TryParseExact(Trim(f(date1)), {"d-MMM-yyyy", "d-MMM-yy"}, inv1, Globalization.DateTimeStyles.None, d1) Then
                            d1 = Convert.ToDateTime(Trim(f(date1)))
                        End If
                    End If
                    Dim v1 As Double = Double.Parse(Trim(f(close1)), inv1)
                    Dim v2 As Double = Double.Parse(Trim(f(high1)), inv1)
                    Dim v3 As Double = Double.Parse(Trim(f(low1)), inv1)
                    ' One command serves every line, so its parameters are cleared before each
                    ' insert.
                    sqlcmd1.Parameters.Clear()
                    sqlcmd1.Parameters.AddWithValue("@code1", Trim(f(code1)))
                    sqlcmd1.Parameters.AddWithValue("@sec1", Trim(f(name1)))
                    sqlcmd1.Parameters.AddWithValue("@eod1", v1)
                    sqlcmd1.Parameters.AddWithValue("@high1", v2)
                    sqlcmd1.Parameters.AddWithValue("@low1", v3)
                    sqlcmd1.Parameters.AddWithValue("@date1", d1)
                    sqlcmd1.ExecuteNonQuery()
                    cnt1 = cnt1 + 1
                Catch ex As Exception
                End Try
            Next
            sqlconn1.Close()
        End Using
        MsgBox(cnt1 & " records imported.", MsgBoxStyle.Information, "Information")
    End Sub
End Class
