' Reads totals from a SQL Server Compact database and paints them onto WinForms controls. Signed
' sums of tbalances1 go into three labels, and expense and credit sums from TR1 become horizontal
' bar charts. calc1 leaves its two date-ranged sums in the public fields texpense1 and tcredit1,
' using 0.1 to mark a total that could not be read. drawec1 only reads those fields, so they must
' be set first, while draw1 calls calc1 itself for each month row. Both chart methods draw
' straight onto the picture box surface, so a repaint of the control erases them.
Imports System.Data.SqlServerCe

Public Class dashboard1
    ''' <summary>
    ''' Written by calc1 and read by both chart methods, which scale bars from them and then replace
    ''' a leftover 0.1 marker with 0 for display.
    ''' </summary>
    Public texpense1, tcredit1 As Double
    ''' <summary>
    ''' Kept as a field so each chart call can dispose the font made by the previous call before
    ''' creating its own.
    ''' </summary>
    Public ChartFont As Font
    ''' <summary>
    ''' Fills three labels from tbalances1: label7 gets the sum of negative balances, label5 the sum
    ''' of positive ones, and label9 the overall sum, each rounded to two decimals.
    ''' </summary>
    Public Sub loadbalances1(ByVal label5 As Label, ByVal label7 As Label, ByVal label9 As Label)
        Dim command1 As SqlCeCommand
        Dim connection1 As SqlCeConnection
        ' An aggregate over no matching rows returns DBNull, whose text is empty, so a label can
        ' end up blank rather than keeping this 0.
        label5.Text = 0
        label7.Text = 0
        label9.Text = 0

        connection1 = New SqlCeConnection
        connection1.ConnectionString = My.Settings.Test11ConnectionString

        connection1.Open()
        command1 = New SqlCeCommand
        command1.Connection = connection1

        ' One command object serves all three queries, so each reader is closed before CommandText
        ' changes and the next query runs.
        command1.CommandText = "Select round(sum(balance),2) as balance1 from tbalances1 where balance < 0"
        Dim datareader1 As SqlCeDataReader
        datareader1 = command1.ExecuteReader
        While (datareader1.Read)
            Try
                label7.Text = datareader1.GetValue(0).ToString

            Catch ex As Exception
                label7.Text = "Not available"
            End Try

        End While
        datareader1.Close()

        command1.CommandText = "Select round(sum(balance),2) as balance1 from tbalances1 where balance > 0"

        datareader1 = command1.ExecuteReader
        While (datareader1.Read)
            Try
                label5.Text = datareader1.GetValue(0).ToString
            Catch ex As Exception
                label5.Text = "Not available"
            End Try

        End While
        datareader1.Close()

        command1.CommandText = "Select round(sum(balance),2) as balanceall1 from tbalances1"

        datareader1 = command1.ExecuteReader
        While (datareader1.Read)
            Try
                label9.Text = datareader1.GetValue(0).ToString

            Catch ex As Exception
                label9.Text = "Not Available"
            End Try

        End While
        datareader1.Close()
        connection1.Close()
    End Sub

    ''' <summary>
    ''' Draws two bars, with the larger total at 300 pixels and the other scaled to it; expense 500
    ''' and credit 200 give widths 300 and 200*300/500 = 120.
    ''' </summary>
    Public Sub drawec1(ByVal PictureBox1 As PictureBox)

        Dim expense1, credit1 As Integer
        Dim G As Graphics
        G = PictureBox1.CreateGraphics
        G.Clear(Color.White)

        If ChartFont IsNot Nothing Then ChartFont.Dispose()
        ChartFont = New Font("Verdana", 8)
        Using P As New Pen(Color.DarkGray, 3)
            G.DrawLine(P, 130, 10, 130, 70)
        End Using
        expense1 = 0
        credit1 = 0
        Try
            ' Assigning the Double ratio to an Integer rounds it to a whole pixel width. Equal
            ' totals, including both still at 0.1, match neither branch and leave both widths at
            ' zero. An exception here skips both bars, but the text below is still drawn.
            If (texpense1 > tcredit1) Then
                expense1 = 300
                credit1 = (tcredit1 * 300) / texpense1
            ElseIf (tcredit1 > texpense1) Then
                credit1 = 300
                expense1 = (texpense1 * 300) / tcredit1
            End If

            G.FillRectangle(Brushes.YellowGreen, 130, 10, expense1, 25)
            G.FillRectangle(Brushes.Blue, 130, 45, credit1, 25)
        Catch ex As Exception
        End Try
        ' 0.1 is calc1's marker for an unread sum, so it is shown as 0, and the field keeps that 0
        ' afterwards.
        If (texpense1 = 0.1) Then texpense1 = 0
        If (tcredit1 = 0.1) Then tcredit1 = 0
        G.DrawString("Expense " & texpense1, ChartFont, Brushes.DarkGreen, 1, 15)
        G.DrawString("Credit " & tcredit1, ChartFont, Brushes.DarkGreen, 1, 55)
        G.Dispose()

    End Sub

    ''' <summary>
    ''' Draws six rows of expense and credit bars, one per month range, oldest at the top and newest
    ''' ending now; each row has its own 600-pixel maximum and sits 50 pixels below the previous
    ''' one.
    ''' </summary>
    Public Sub draw1(ByVal PictureBox1 As PictureBox)
        Dim d1, d2, d3, d4, d5, d6, d7 As Date
        Dim expense1, credit1 As Integer
        d1 = Date.Now
        ' Subtracting a date's day number lands on the last day of the previous month at the same
        ' time of day; from day 15 it steps back 15 days. Chaining this makes d2 to d7 successive
        ' month ends going backwards.
        d2 = d1.AddDays(-d1.Day)
        d3 = d2.AddDays(-d2.Day)
        d4 = d3.AddDays(-d3.Day)
        d5 = d4.AddDays(-d4.Day)

        d6 = d5.AddDays(-d5.Day)


        d7 = d6.AddDays(-d6.Day)


        Dim G As Graphics
        G = PictureBox1.CreateGraphics
        G.Clear(Color.White)
        If ChartFont IsNot Nothing Then ChartFont.Dispose()
        ChartFont = New Font("Verdana", 8)

        Using P As New Pen(Color.DarkGray, 3)
            G.DrawLine(P, 60, 10, 60, 330)
        End Using

        ' Each calc1 call overwrites texpense1 and tcredit1, so a row's scaling and labels must
        ' finish before the next call. This range ends at the end of d6's month, so the row is
        ' labelled with d6's month and year.
        calc1(d7, d6)
        expense1 = 0
        credit1 = 0
        Try
            If (texpense1 > tcredit1) Then
                expense1 = 600
                credit1 = (tcredit1 * 600) / texpense1
            ElseIf (tcredit1 > texpense1) Then
                credit1 = 600
                expense1 = (texpense1 * 600) / tcredit1
            End If
            ' Unlike in drawec1, the text and month label sit inside the Try, so an exception
            ' leaves that row blank and drawing moves on to the next row.
            If (texpense1 = 0.1) Then texpense1 = 0
            If (tcredit1 = 0.1) Then tcredit1 = 0

            G.FillRectangle(Brushes.YellowGreen, 60, 10, expense1, 15)
            G.FillRectangle(Brushes.Blue, 60, 25, credit1, 15)
            G.DrawString("Expense " & texpense1, ChartFont, Brushes.YellowGreen, 710, 15)
            G.DrawString("Credit " & tcredit1, ChartFont, Brushes.Blue, 710, 30)
            G.DrawString(d6.Month & "/" & d6.Year, ChartFont, Brushes.DarkGreen, 5, 20)

        Catch ex As Exception
        End Try


        calc1(d6, d5)
        expense1 = 0
        credit1 = 0
        Try
            If (texpense1 > tcredit1) Then
                expense1 = 600
                credit1 = (tcredit1 * 600) / texpense1
            ElseIf (tcredit1 > texpense1) Then
                credit1 = 600
                expense1 = (texpense1 * 600) / tcredit1
            End If
            If (texpense1 = 0.1) Then texpense1 = 0
            If (tcredit1 = 0.1) Then tcredit1 = 0

            G.FillRectangle(Brushes.YellowGreen, 60, 60, expense1, 15)
            G.FillRectangle(Brushes.Blue, 60, 75, credit1, 15)
            G.DrawString("Expense " & texpense1, ChartFont, Brushes.YellowGreen, 710, 65)
            G.DrawString("Credit " & tcredit1, ChartFont, Brushes.Blue, 710, 80)
            G.DrawString(d5.Month & "/" & d5.Year, ChartFont, Brushes.DarkGreen, 5, 70)

        Catch ex As Exception
        End Try


        calc1(d5, d4)
        expense1 = 0
        credit1 = 0
        Try
            If (texpense1 > tcredit1) Then
                expense1 = 600
                credit1 = (tcredit1 * 600) / texpense1
            ElseIf (tcredit1 > texpense1) Then
                credit1 = 600
                expense1 = (texpense1 * 600) / tcredit1
            End If
            If (texpense1 = 0.1) Then texpense1 = 0
            If (tcredit1 = 0.1) Then tcredit1 = 0

            G.FillRectangle(Brushes.YellowGreen, 60, 110, expense1, 15)
            G.FillRectangle(Brushes.Blue, 60, 125, credit1, 15)
            G.DrawString("Expense " & texpense1, ChartFont, Brushes.YellowGreen, 710, 115)
            G.DrawString("Credit " & tcredit1, ChartFont, Brushes.Blue, 710, 130)
            G.DrawString(d4.Month & "/" & d4.Year, ChartFont, Brushes.DarkGreen, 5, 120)

        Catch ex As Exception
        End Try

        calc1(d4, d3)
        expense1 = 0
        credit1 = 0
        Try
            If (texpense1 > tcredit1) Then
                expense1 = 600
                credit1 = (tcredit1 * 600) / texpense1
            ElseIf (tcredit1 > texpense1) Then
                credit1 = 600
                expense1 = (texpense1 * 600) / tcredit1
            End If
            If (texpense1 = 0.1) Then texpense1 = 0
            If (tcredit1 = 0.1) Then tcredit1 = 0

            G.FillRectangle(Brushes.YellowGreen, 60, 160, expense1, 15)
            G.FillRectangle(Brushes.Blue, 60, 175, credit1, 15)
            G.DrawString("Expense " & texpense1, ChartFont, Brushes.YellowGreen, 710, 165)
            G.DrawString("Credit " & tcredit1, ChartFont, Brushes.Blue, 710, 180)
            G.DrawString(d3.Month & "/" & d3.Year, ChartFont, Brushes.DarkGreen, 5, 170)

        Catch ex As Exception
        End Try

        calc1(d3, d2)
        expense1 = 0
        credit1 = 0
        Try
            If (texpense1 > tcredit1) Then
                expense1 = 600
                credit1 = (tcredit1 * 600) / texpense1
            ElseIf (tcredit1 > texpense1) Then
                credit1 = 600
                expense1 = (texpense1 * 600) / tcredit1
            End If
            If (texpense1 = 0.1) Then texpense1 = 0
            If (tcredit1 = 0.1) Then tcredit1 = 0

            G.FillRectangle(Brushes.YellowGreen, 60, 210, expense1, 15)
            G.FillRectangle(Brushes.Blue, 60, 225, credit1, 15)
            G.DrawString("Expense " & texpense1, ChartFont, Brushes.YellowGreen, 705, 215)
            G.DrawString("Credit " & tcredit1, ChartFont, Brushes.Blue, 706, 230)
            G.DrawString(d2.Month & "/" & d2.Year, ChartFont, Brushes.DarkGreen, 5, 220)

        Catch ex As Exception
        End Try

        ' The last range runs from the end of the previous month to the present moment, covering
        ' the current month so far.
        calc1(d2, d1)
        expense1 = 0
        credit1 = 0
        Try
            If (texpense1 > tcredit1) Then
                expense1 = 600
                credit1 = (tcredit1 * 600) / texpense1
            ElseIf (tcredit1 > texpense1) Then
                credit1 = 600
                expense1 = (texpense1 * 600) / tcredit1
            End If
            If (texpense1 = 0.1) Then texpense1 = 0
            If (tcredit1 = 0.1) Then tcredit1 = 0

            G.FillRectangle(Brushes.YellowGreen, 60, 260, expense1, 15)
            G.FillRectangle(Brushes.Blue, 60, 275, credit1, 15)
            G.DrawString("Expense " & texpense1, ChartFont, Brushes.YellowGreen, 712, 265)
            G.DrawString("Credit " & tcredit1, ChartFont, Brushes.Blue, 714, 280)
            G.DrawString(d1.Month & "/" & d1.Year, ChartFont, Brushes.DarkGreen, 5, 270)

        Catch ex As Exception
        End Try
        G.Dispose()

    End Sub
    ''' <summary>
    ''' Sums credit1 and amount from TR1 for dates between dt1 and dt2 inclusive into tcredit1 and
    ''' texpense1. Both start at 0.1 so that callers can tell a total was never read.
    ''' </summary>
    Public Sub calc1(ByVal dt1 As Date, ByVal dt2 As Date)
        texpense1 = 0.1
        tcredit1 = 0.1
        Dim command1 As SqlCeCommand
        Dim connection1 As SqlCeConnection

        connection1 = New SqlCeConnection
        connection1.ConnectionString = My.Settings.Test11ConnectionString

        connection1.Open()

        command1 = New SqlCeCommand
        command1.Connection = connection1
        command1.CommandText = "Select round(sum(credit1),2) as credit FROM TR1 WHERE DATE BETWEEN @dt1 and @dt2"
        command1.Parameters.AddWithValue("@dt1", dt1)
        command1.Parameters.AddWithValue("@dt2", dt2)
        Dim dbreader As SqlCeDataReader
        dbreader = command1.ExecuteReader()

        While (dbreader.Read)
            Try
                tcredit1 = Convert.ToDouble(dbreader.GetValue(0).ToString)
            Catch ex As Exception
                tcredit1 = 0.1
            End Try
        End While


        dbreader.Close()

        ' The @dt1 and @dt2 parameters added above stay on the command, so this second query
        ' reuses the same date range.
        command1.CommandText = "Select round(sum(amount),2) as amount FROM TR1 WHERE DATE BETWEEN @dt1 and @dt2"
        dbreader = command1.ExecuteReader()
        While (dbreader.Read)
            Try
                texpense1 = Convert.ToDouble(dbreader.GetValue(0).ToString)
            Catch ex As Exception
                texpense1 = 0.1
            End Try
        End While


        dbreader.Close()
        connection1.Close()


    End Sub

End Class
