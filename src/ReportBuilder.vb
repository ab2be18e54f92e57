' Renders grid data as GIF bar charts and writes an HTML report that embeds one chart above a
' table of the grid, then shows it in a ReportViewer. drawimage1 and drawbudget1 record the saved
' image path in a field that writefile1 reads for the img tag, so the matching draw call must run
' first on the same instance.
Imports System.Data.SqlServerCe
Imports System.Drawing.Drawing2D
Public Class ReportBuilder
    ''' <summary>
    ''' Set only by drawimage1 and drawbudget1 respectively, and unset until that method has run on
    ''' this instance.
    ''' </summary>
    Dim imagetops11, imagetops12 As String

    ''' <summary>
    ''' Gives each row a 60 px band with the cell 0 label and a 30 px bar three times as long as
    ''' cell 3, then saves the chart as g1.gif inside file1, which is treated as a folder.
    ''' </summary>
    Sub drawimage1(ByVal DataGridView1 As DataGridView, ByVal file1 As String)
        Dim width1, height1, totalh, totalw, xvalue, yvalue As Integer
        Dim bmp As Bitmap
        Dim font As Font
        Dim gr As Graphics
        Dim tops11 As String
        width1 = 550
        totalh = DataGridView1.Rows.Count
        ' The height is 100 px of margin plus 60 px per row, so 4 rows give 340.
        height1 = 50 + (totalh * 30) + (totalh * 30) + 50
        bmp = New Bitmap(width1, height1)
        gr = Graphics.FromImage(bmp)
        gr.Clear(Color.LightGray)
        font = New Font("Verdana", 8)
        For i = 1 To 5
            ' yvalue is an x coordinate here: grid lines fall at x 130, 205, 280, 355 and 430,
            ' labelled 0 to 100 in steps of 25.
            yvalue = 130 + (i - 1) * 75
            gr.DrawLine(System.Drawing.Pens.DarkGray, yvalue, 50, yvalue, height1 - 50)
            gr.DrawString(((i - 1) * 25).ToString, font, Brushes.DarkGreen, yvalue - 5, 35)
        Next

        yvalue = 50
        For i = 1 To totalh
            yvalue = 50 + (i - 1) * (60)
            gr.DrawString(DataGridView1.Rows(i - 1).Cells(0).Value.ToString, font, Brushes.DarkOliveGreen, 10, yvalue + 7)
            ' Bars start at x 130, so a value of 100 gives 300 px and ends on the 100 line; values
            ' above 140 run past the 550 px width. A non-numeric cell throws here.
            xvalue = Convert.ToInt32(Convert.ToDouble(DataGridView1.Rows(i - 1).Cells(3).Value.ToString) * 3)
            gr.FillRectangle(Brushes.Chocolate, 130, yvalue, xvalue, 30)
        Next
        tops11 = file1 & "\g1.gif"
        imagetops11 = tops11
        ' Bitmap.Save passes the path to GDI+ as it is, so the separator must be the platform's.
        bmp.Save(tops11.Replace("\", IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Gif)
    End Sub

    ''' <summary>
    ''' Overwrites file1 with the report and opens it in a ReportViewer child of MDIParent1. A c1 of
    ''' "Top Spending" embeds the drawimage1 chart, "BVA" embeds the drawbudget1 chart, and any
    ''' other value embeds none.
    ''' </summary>
    Sub writefile1(ByVal dataGridView1 As DataGridView, ByVal file1 As String, ByVal date1 As Date, ByVal date2 As Date, ByVal c1 As String)

        Dim data As String = "<html><head><title>SolteVik Analysis Report</title></head>" & _
          "<body style=""font-family:Verdana""><p>"
        data &= "<h1>SolteVik Analysis Report</h1>" & "<br>" & "<br>"
        data &= "From Date : " & CType(date1, String) & "&nbsp" & "To Date : " & CType(date2, String) & "<br>" & "<br>" & "<br>"

        ' The heading and chart need at least two rows; the table below is written regardless.
        If dataGridView1.Rows.Count > 1 Then
            data &= "<p>" & "<br>" & "<br>" & "<br>" & "<h3>Analysis Results</h3></p>"
            If c1 = "Top Spending" Then
                data = data & "<p><img src=""" & imagetops11 & """ />"
            ElseIf c1 = "BVA" Then
                data = data & "<p><img src=""" & imagetops12 & """ />"
            ElseIf c1 = "var" Then

            End If ' If c1 = "Top Spending" Then
        End If ' If dataGridView1.Rows.Count > 1 Then

        data &= "<p><table border=""1"">" & "<tr>"
        For i = 0 To dataGridView1.Columns.Count - 1
            data = data & "<th>" & dataGridView1.Columns(i).HeaderText & "</th>"
        Next
        data &= "</tr>"

        For i = 0 To dataGridView1.Rows.Count - 1
            data &= "<tr>"
            For j = 0 To dataGridView1.Columns.Count - 1
                data = data & "<td>" & dataGridView1.Rows(i).Cells(j).Value & "</td>"
            Next
            data &= "</tr>"
        Next
        data &= "</table></p>" & "</body>"

        data = data & "</html>"

        My.Computer.FileSystem.WriteAllText(file1, data, False)

        Dim f1 As New ReportViewer
        f1.MdiParent = MDIParent1
        f1.WebBrowser1.Navigate(file1)
        f1.Show()

    End Sub


    ''' <summary>
    ''' Each row gets a 90 px band with the expense bar (cell 1) on top and the budget bar (cell 2)
    ''' 30 px below, and both values are printed at x 460. The chart is saved as g12.gif inside
    ''' file1.
    ''' </summary>
    Sub drawbudget1(ByVal DataGridView1 As DataGridView, ByVal file1 As String)
        Dim width1, height1, totalh, totalw, xvalue, yvalue, factor1, factor2 As Integer
        Dim bmp As Bitmap
        Dim font As Font
        Dim gr As Graphics
        Dim tops12 As String
        width1 = 610
        totalh = DataGridView1.Rows.Count
        height1 = 50 + (totalh * 30) + (totalh * 30) + (totalh * 30) + 50
        bmp = New Bitmap(width1, height1)
        gr = Graphics.FromImage(bmp)
        gr.Clear(Color.LightGray)
        font = New Font("Verdana", 8)

        yvalue = 50
        For i = 1 To totalh
            yvalue = 50 + (i - 1) * 90
            gr.DrawString(DataGridView1.Rows(i - 1).Cells(0).Value.ToString, font, Brushes.DarkOliveGreen, 10, yvalue + 7)
            Try
                ' Values are rounded to whole numbers, and a cell that won't convert counts as 0,
                ' so a bad cell draws an empty bar instead of stopping the chart.
                factor1 = Convert.ToInt32(Convert.ToDouble(DataGridView1.Rows(i - 1).Cells(1).Value.ToString) * 1)
            Catch ex As Exception
                factor1 = 0
            End Try

            Try
                factor2 = Convert.ToInt32(Convert.ToDouble(DataGridView1.Rows(i - 1).Cells(2).Value.ToString) * 1)
            Catch ex As Exception
                factor2 = 0
            End Try

            xvalue = factor1
            totalw = factor2
            ' The larger value fills the 300 px maximum and the other is scaled to it, so expense
            ' 500 and budget 250 give a full red bar and a 150 px budget bar.
            If factor1 > factor2 Then
                gr.DrawString("Expense " & factor1.ToString, font, Brushes.DarkSlateGray, 460, yvalue + 7)
                gr.DrawString("Budget " & factor2.ToString, font, Brushes.DarkSlateGray, 460, yvalue + 37)
                xvalue = 300
                totalw = CInt(factor2 / factor1 * 300)
                gr.FillRectangle(Brushes.Red, 130, yvalue, xvalue, 30)
                gr.FillRectangle(Brushes.DarkBlue, 130, yvalue + 30, totalw, 30)
            Else
                gr.DrawString("Expense " & factor1.ToString, font, Brushes.DarkSlateGray, 460, yvalue + 7)
                gr.DrawString("Budget " & factor2.ToString, font, Brushes.DarkSlateGray, 460, yvalue + 37)

                totalw = 300
                ' Expense 200 and budget 400 give a 150 px green bar. With budget 0 the ratio is
                ' skipped, which avoids dividing by zero, and the expense bar is 0 px.
                If factor2 = 0 Then
                    xvalue = 0
                Else
                    xvalue = CInt(factor1 / factor2 * 300)
                End If
                gr.FillRectangle(Brushes.Green, 130, yvalue, xvalue, 30)
                gr.FillRectangle(Brushes.DarkBlue, 130, yvalue + 30, totalw, 30)
            End If
        Next
        tops12 = file1 & "\g12.gif"
        imagetops12 = tops12
        ' Bitmap.Save passes the path to GDI+ as it is, so the separator must be the platform's.
        bmp.Save(tops12.Replace("\", IO.Path.DirectorySeparatorChar), Imaging.ImageFormat.Gif)
    End Sub

End Class
