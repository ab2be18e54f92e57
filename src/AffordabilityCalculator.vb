' Estimates when a purchase becomes affordable by projecting a cash balance forward and testing a
' price, down payment or monthly installment against srate1 times that balance. calc1 and calc11
' sum credits and expenses over a date range from TR11 or TR1 into the shared fields tcredit1 and
' texpense1, which the evaluation methods read right after each call, so calls on one instance
' must not overlap. onetimef and recurringf query TR11 once per horizon from today, while
' onetimef1 and recurringf1 query TR1 once over a given range and scale a monthly average. Each
' evaluation writes its verdict to a Label, and getbalance1 fills a TextBox with the total
' balance.
Imports System.Data
Imports System.Data.Sql
Imports System.Data.SqlServerCe

Public Class AffordabilityCalculator
    'variables public
    Public texpense1 As Double
    ''' <summary>
    ''' tcredit1 and texpense1 hold the last sums read by calc1 or calc11, and each falls back to
    ''' 0.1 when no row is read or the sum cannot be converted.
    ''' </summary>
    Public tcredit1 As Double
    ''' <summary>
    ''' Multiplier applied to every projected balance in the threshold tests. It is not assigned in
    ''' this class, so at its default of 0 every threshold becomes 0.
    ''' </summary>
    Public srate1 As Double
    Public netbalance1 As Double


    Public Sub calc1(ByVal dt1 As Date, ByVal dt2 As Date)
        Dim sqlconn1 As New SqlCeConnection
        Dim Sqlcomm As SqlCeCommand
        Dim sqlread1 As SqlCeDataReader
        ' Both totals are reset before querying, so a value from an earlier call cannot survive a
        ' failed or empty read.
        texpense1 = 0.1
        tcredit1 = 0.1

        sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconn1.Open()
        Sqlcomm = New SqlCeCommand
        Sqlcomm.Connection = sqlconn1
        ' Only CommandText changes between the two queries, so these two parameters serve both.
        Sqlcomm.Parameters.AddWithValue("@dt1", dt1)
        Sqlcomm.Parameters.AddWithValue("@dt2", dt2)

        Sqlcomm.CommandText = "Select round(sum(credit1),2) as credit FROM TR11 WHERE DATE BETWEEN @dt1 and @dt2"
        sqlread1 = Sqlcomm.ExecuteReader
        While sqlread1.Read
            Try
                tcredit1 = Convert.ToDouble(sqlread1.GetValue(0).ToString)
            Catch ex As Exception
                tcredit1 = 0.1
            End Try
        End While
        sqlread1.Close()

        Sqlcomm.CommandText = "Select round(sum(amount),2) as amount FROM TR11 WHERE DATE BETWEEN @dt1 and @dt2"
        sqlread1 = Sqlcomm.ExecuteReader
        While sqlread1.Read
            Try
                texpense1 = Convert.ToDouble(sqlread1.GetValue(0).ToString)
            Catch ex As Exception
                texpense1 = 0.1
            End Try
        End While
        sqlread1.Close()

        sqlconn1.Close()
    End Sub
    ''' <summary>
    ''' Same steps as calc1, but summing from TR1 instead of TR11.
    ''' </summary>
    Public Sub calc11(ByVal dt1 As Date, ByVal dt2 As Date)
        Dim sqlconn1 As New SqlCeConnection
        Dim Sqlcomm As SqlCeCommand
        Dim sqlread1 As SqlCeDataReader
        texpense1 = 0.1
        tcredit1 = 0.1

        sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconn1.Open()
        Sqlcomm = New SqlCeCommand
        Sqlcomm.Connection = sqlconn1
        Sqlcomm.Parameters.AddWithValue("@dt1", dt1)
        Sqlcomm.Parameters.AddWithValue("@dt2", dt2)

        Sqlcomm.CommandText = "Select round(sum(credit1),2) as credit FROM TR1 WHERE DATE BETWEEN @dt1 and @dt2"
        sqlread1 = Sqlcomm.ExecuteReader
        While sqlread1.Read
            Try
                tcredit1 = Convert.ToDouble(sqlread1.GetValue(0).ToString)
            Catch ex As Exception
                tcredit1 = 0.1
            End Try
        End While
        sqlread1.Close()

        Sqlcomm.CommandText = "Select round(sum(amount),2) as amount FROM TR1 WHERE DATE BETWEEN @dt1 and @dt2"
        sqlread1 = Sqlcomm.ExecuteReader
        While sqlread1.Read
            Try
                texpense1 = Convert.ToDouble(sqlread1.GetValue(0).ToString)
            Catch ex As Exception
                texpense1 = 0.1
            End Try
        End While
        sqlread1.Close()

        sqlconn1.Close()
    End Sub
    Public Sub onetimef(ByVal pprice1 As Double, ByVal label1 As Label, ByVal curbal1 As Double)
        Dim flag1 As Boolean = True
        Dim startdt As Date = Date.Now.Date()
        Dim enddt As Date = startdt
        flag1 = False
        ' Horizons run from 24 months down to 0. If 24 through 10 pass and 9 fails, enddt is today
        ' plus 10 months. If 24 fails, flag1 stays False.
        For ijk = 0 To 24
            Dim newdate1 As Date = startdt.AddMonths(24 - ijk)
            calc1(startdt, newdate1)
            ' Each projection is the current balance plus credits minus expenses between today and
            ' the horizon. The price must not exceed srate1 times that.
            If pprice1 > srate1 * (curbal1 + tcredit1 - texpense1) Then Exit For
            enddt = newdate1
            flag1 = True
        Next
        If flag1 = True Then
            ' The date is shown as month/day/year.
            label1.Text = "You can afford it around " + enddt.Date.Month().ToString + "/" + enddt.Day().ToString + "/" + enddt.Year().ToString
        Else
            label1.Text = "Your purchase is not recommended"
        End If
    End Sub
    Public Sub recurringf(ByVal emi1 As Double, ByVal downp1 As Double, ByVal curbal1 As Double, ByVal months As Double, ByVal label1 As Label)
        Dim flag1 As Boolean = True
        Dim startdt As Date = Date.Now.Date()
        Dim enddt As Date = startdt
        Dim flag2 As Boolean = True
        flag1 = False
        Dim maxpayback1 As Integer = 24

        ' Finds the shortest horizon in the unbroken run of passes counted down from 24, and keeps
        ' it in maxpayback1. If the 24-month test fails, maxpayback1 stays 24.
        For ijk = 0 To 24
            Dim newdate1 As Date = startdt.AddMonths(24 - ijk)
            calc1(startdt, newdate1)
            If downp1 > srate1 * (curbal1 + tcredit1 - texpense1) Then Exit For
            enddt = newdate1
            flag1 = True
            maxpayback1 = 24 - ijk
        Next
        Dim adbal1 = curbal1 - downp1


        ' Checks seven months, maxpayback1 through maxpayback1 + 6, after the down payment is
        ' covered. This runs even when flag1 is False.
        For ijk = maxpayback1 To maxpayback1 + 6
            Dim newdate1 As Date = startdt.AddMonths(ijk)
            calc1(startdt, newdate1)
            ' Balance after the down payment, with flows to this month, less installments already
            ' paid. At the first month no installment has been deducted yet.
            Dim adbal2 As Double = curbal1 - downp1 + tcredit1 - texpense1 - (ijk - maxpayback1) * emi1
            ' The installment must stay below srate1 times that balance. The first month that
            ' fails ends the check.
            If emi1 < srate1 * adbal2 Then
            Else
                flag2 = False
                Exit For
            End If

        Next


        If flag1 = True And flag2 = True Then
            label1.Text = "You can afford it around " + enddt.Month().ToString + "/" + enddt.Day().ToString + "/" + enddt.Year().ToString
        ElseIf flag1 = True And flag2 = False Then
            label1.Text = "You will not be able to afford the emi per best practices."
        ElseIf flag1 = False And flag2 = True Then
            label1.Text = "You will not be able to afford the downpayment per best practices"
        ElseIf flag1 = False And flag2 = False Then
            label1.Text = "Your purchase is not recommended per the best practices"
        End If
    End Sub

    ''' <summary>
    ''' Sums every balance in tbalances1. If no row is read, the TextBox keeps its previous text.
    ''' </summary>
    Public Sub getbalance1(ByVal textbox1 As TextBox)
        Dim sqlconn1 As New SqlCeConnection
        Dim Sqlcomm As SqlCeCommand
        Dim sqlread1 As SqlCeDataReader
        sqlconn1.ConnectionString = My.Settings.Test11ConnectionString
        sqlconn1.Open()
        Sqlcomm = New SqlCeCommand
        Sqlcomm.Connection = sqlconn1
        Sqlcomm.CommandText = "Select round(sum(balance),2) as balance1 from tbalances1"
        sqlread1 = Sqlcomm.ExecuteReader
        While sqlread1.Read
            Try
                textbox1.Text = sqlread1.GetValue(0).ToString
            Catch ex As Exception
                textbox1.Text = ""
            End Try
        End While
        sqlread1.Close()
        sqlconn1.Close()
    End Sub
    Public Sub recurringf1(ByVal emi1 As Double, ByVal downp1 As Double, ByVal curbal1 As Double, ByVal months As Double, ByVal label1 As Label, ByVal startdt1 As Date, ByVal endddt2 As Date)
        Dim flag1 As Boolean = True
        Dim flag2 As Boolean = True
        Dim months1 As Integer
        Dim montlycashflow1 As Double

        calc11(startdt1, endddt2)
        ' DateDiff counts month boundaries crossed, so Jan 31 to Feb 1 gives 1. Dates in the same
        ' month give 0, and then no monthly cash flow is counted.
        months1 = DateDiff(DateInterval.Month, startdt1, endddt2)
        If months1 = 0 Then
            montlycashflow1 = 0
        Else
            ' For example, 3000 credit minus 1200 expense over 3 months gives 600 a month.
            montlycashflow1 = (tcredit1 - texpense1) / months1
        End If

        Dim startdt As Date = Date.Now.Date()
        Dim enddt As Date = startdt
        flag1 = False
        Dim maxpayback1 As Integer = 24

        For ijk = 0 To 24
            Dim newdate1 As Date = startdt.AddMonths(24 - ijk)
            ' Projects linearly as curbal1 plus 24 - ijk months of average cash flow, rather than
            ' querying each horizon.
            If downp1 > srate1 * (curbal1 + montlycashflow1 * (24 - ijk)) Then Exit For
            enddt = newdate1
            flag1 = True
            maxpayback1 = 24 - ijk
        Next
        Dim adbal1 = curbal1 - downp1

        For ijk = maxpayback1 To maxpayback1 + 6
            Dim newdate1 As Date = startdt.AddMonths(ijk)
            ' The cash flow is multiplied by ijk, the months from today, while installments count
            ' only from maxpayback1.
            Dim adbal2 As Double = curbal1 - downp1 + montlycashflow1 * ijk - (ijk - maxpayback1) * emi1
            If emi1 < srate1 * adbal2 Then
            Else
                flag2 = False
                Exit For
            End If

        Next


        If flag1 = True And flag2 = True Then
            label1.Text = "You can afford it around " + enddt.Month().ToString + "/" + enddt.Day().ToString + "/" + enddt.Year().ToString
        ElseIf flag1 = True And flag2 = False Then
            label1.Text = "You will not be able to afford the emi per best practices."
        ElseIf flag1 = False And flag2 = True Then
            label1.Text = "You will not be able to afford the downpayment per best practices"
        ElseIf flag1 = False And flag2 = False Then
            label1.Text = "Your purchase is not recommended per the best practices"
        End If
    End Sub
    Public Sub onetimef1(ByVal pprice1 As Double, ByVal label1 As Label, ByVal curbal1 As Double, ByVal startdt1 As Date, ByVal enddt2 As Date)
        Dim flag1 As Boolean = True
        Dim months1 As Integer
        Dim montlycashflow1 As Double
        Dim startdt As Date = Date.Now.Date()
        Dim enddt As Date = startdt
        flag1 = False
        calc11(startdt1, enddt2)
        ' The range is measured in days here, then scaled to a 30-day month below.
        months1 = DateDiff(DateInterval.Day, startdt1, enddt2)
        Try
            If months1 = 0 Then
                montlycashflow1 = 0
            Else
                ' For example, 900 net over 90 days gives 10 a day, or 300 a month.
                montlycashflow1 = (tcredit1 - texpense1) / months1 * 30
            End If
        Catch ex As Exception
            montlycashflow1 = 0
        End Try
        ' Only the fraction 1 - srate1 of the monthly flow is counted toward savings. With srate1
        ' at 0.2, 300 becomes 240.
        montlycashflow1 = montlycashflow1 * (1 - srate1)
        ' Searches forward for up to 36 months and stops at the first month where the projected
        ' balance exceeds the price.
        For ijk = 0 To 36
            Dim newdate1 As Date = startdt.AddMonths(ijk)
            ' enddt is assigned before the test, so it holds the passing month. A
            ' pass at month 0 reports today.
            enddt = newdate1
            If pprice1 < curbal1 + montlycashflow1 * ijk Then
                flag1 = True
                Exit For
            End If
        Next

        If flag1 = True Then
            label1.Text = "You can afford it around " + enddt.Date.Month().ToString + "/" + enddt.Day().ToString + "/" + enddt.Year().ToString
        Else
            label1.Text = "Your purchase is not recommended"
        End If
    End Sub
End Class
