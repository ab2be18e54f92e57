''' <summary>
''' The Saving Goal reports of MDIParent1: the plan in tr11 (AffordabilityCalculator.calc1) against
''' the actual transactions in tr1 (calc11) for a period. Savings are credits less expenses.
''' </summary>
Public Class savinggoal1
    ''' <summary>Reports > Saving Goal - Estimated vs Actuals.</summary>
    Public Function estimated1(ByVal dt1 As Date, ByVal dt2 As Date) As String
        Dim ac1 As New AffordabilityCalculator
        ac1.calc1(dt1, dt2)
        Dim planned1 As Double = ac1.tcredit1 - ac1.texpense1
        ac1.calc11(dt1, dt2)
        Dim actual1 As Double = ac1.tcredit1 - ac1.texpense1
        Dim h As String = "Saving Goal from " & dt1.ToShortDateString & " to " & dt2.ToShortDateString
        h = h & vbNewLine & vbNewLine & "Estimated savings: " & Format(planned1, "0.00")
        h = h & vbNewLine & "Actual savings: " & Format(actual1, "0.00")
        h = h & vbNewLine & "Deviation: " & Format(actual1 - planned1, "0.00")
        Return h
    End Function

    ''' <summary>
    ''' Reports > Saving Goal - Projected Savings: the actual savings from the start of the period to
    ''' today, carried on at the same daily rate to the end of the period.
    ''' </summary>
    Public Function projected1(ByVal dt1 As Date, ByVal dt2 As Date, ByVal today1 As Date) As String
        If today1 < dt1 Then Return "The period has not started yet."
        Dim asof1 As Date = today1
        If asof1 > dt2 Then asof1 = dt2
        Dim ac1 As New AffordabilityCalculator
        ac1.calc1(dt1, dt2)
        Dim planned1 As Double = ac1.tcredit1 - ac1.texpense1
        ac1.calc11(dt1, asof1)
        Dim actual1 As Double = ac1.tcredit1 - ac1.texpense1
        Dim projected As Double = actual1 * (DateDiff(DateInterval.Day, dt1, dt2) + 1) / (DateDiff(DateInterval.Day, dt1, asof1) + 1)
        Dim h As String = "Saving Goal from " & dt1.ToShortDateString & " to " & dt2.ToShortDateString
        h = h & vbNewLine & vbNewLine & "Estimated savings: " & Format(planned1, "0.00")
        h = h & vbNewLine & "Actual savings to " & asof1.ToShortDateString & ": " & Format(actual1, "0.00")
        h = h & vbNewLine & "Projected savings: " & Format(projected, "0.00")
        h = h & vbNewLine & "Projected deviation: " & Format(projected - planned1, "0.00")
        Return h
    End Function

    ''' <summary>Reports > Review My Plan: the planned expenses and incomes per category.</summary>
    Public Function reviewplan1(ByVal dt1 As Date, ByVal dt2 As Date) As String
        Dim h As String = "My Plan from " & dt1.ToShortDateString & " to " & dt2.ToShortDateString & vbNewLine
        Using sqlconn1 As New SqlServerCe.SqlCeConnection(My.Settings.Test11ConnectionString)
            sqlconn1.Open()
            Dim sqlcomm As New SqlServerCe.SqlCeCommand("Select category, coalesce(sum(amount),0), coalesce(sum(credit1),0) from tr11 where date between @dt1 and @dt2 group by category order by category", sqlconn1)
            sqlcomm.Parameters.AddWithValue("@dt1", dt1)
            sqlcomm.Parameters.AddWithValue("@dt2", dt2)
            Dim sqlread1 As SqlServerCe.SqlCeDataReader = sqlcomm.ExecuteReader()
            While sqlread1.Read
                h = h & vbNewLine & sqlread1.GetValue(0).ToString & ": expenses " & Format(Convert.ToDouble(sqlread1.GetValue(1)), "0.00") & ", income " & Format(Convert.ToDouble(sqlread1.GetValue(2)), "0.00")
            End While
            sqlread1.Close()
            sqlconn1.Close()
        End Using
        Dim ac1 As New AffordabilityCalculator
        ac1.calc1(dt1, dt2)
        h = h & vbNewLine & vbNewLine & "Planned savings: " & Format(ac1.tcredit1 - ac1.texpense1, "0.00")
        Return h
    End Function
End Class
