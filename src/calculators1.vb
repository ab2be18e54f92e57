''' <summary>
''' The Tools calculators of MDIParent1. Rates are yearly percentages, compounded monthly; payments
''' fall at the end of each month.
''' </summary>
Public Class calculators1
    ''' <summary>My Savings Calculator: what a monthly saving grows to after the years given.</summary>
    Public Function savings1(ByVal monthly1 As Double, ByVal rate1 As Double, ByVal years1 As Double) As Double
        Dim r As Double = rate1 / 1200
        Dim n As Double = years1 * 12
        If r = 0 Then Return monthly1 * n
        Return monthly1 * ((1 + r) ^ n - 1) / r
    End Function

    ''' <summary>My Target Investment: the monthly saving that reaches the target after the years given.</summary>
    Public Function target1(ByVal target As Double, ByVal rate1 As Double, ByVal years1 As Double) As Double
        Dim r As Double = rate1 / 1200
        Dim n As Double = years1 * 12
        If r = 0 Then Return target / n
        Return target * r / ((1 + r) ^ n - 1)
    End Function

    ''' <summary>
    ''' My Retirement Planning: the sum needed at retirement to pay today's monthly expenses, grown by
    ''' inflation until retirement, every month from retirement to the life expectancy.
    ''' </summary>
    Public Function retirement1(ByVal age1 As Double, ByVal retireage1 As Double, ByVal lifeage1 As Double, ByVal monthly1 As Double, ByVal inflation1 As Double) As Double
        Return monthly1 * (1 + inflation1 / 100) ^ (retireage1 - age1) * 12 * (lifeage1 - retireage1)
    End Function

    ''' <summary>EMI Calculator and Debt Free Calculator > Amount: the monthly instalment of a loan.</summary>
    Public Function emi1(ByVal principal1 As Double, ByVal rate1 As Double, ByVal months1 As Double) As Double
        Dim r As Double = rate1 / 1200
        If r = 0 Then Return principal1 / months1
        Return principal1 * r * (1 + r) ^ months1 / ((1 + r) ^ months1 - 1)
    End Function

    ''' <summary>
    ''' Debt Free Calculator > Months: the months of payments that clear the debt, the last one
    ''' partial. A payment that does not cover the monthly interest never clears it: Infinity.
    ''' </summary>
    Public Function months1(ByVal debt1 As Double, ByVal rate1 As Double, ByVal payment1 As Double) As Double
        Dim r As Double = rate1 / 1200
        If payment1 <= debt1 * r Then Return Double.PositiveInfinity
        If r = 0 Then Return Math.Ceiling(debt1 / payment1)
        Return Math.Ceiling(-Math.Log(1 - r * debt1 / payment1) / Math.Log(1 + r))
    End Function

    ''' <summary>
    ''' Estimate Net Worth: the balances of every account and the present value of the stocks held
    ''' (sec1, which DatabaseWriter.loadtbl1 rebuilds).
    ''' </summary>
    Public Function networth1() As Double
        Dim total1 As Double = 0
        Using sqlconn1 As New SqlServerCe.SqlCeConnection(My.Settings.Test11ConnectionString)
            sqlconn1.Open()
            Dim sqlcomm As New SqlServerCe.SqlCeCommand("Select (Select coalesce(sum(balance),0) from tbalances1) + (Select coalesce(sum(pv1*qty),0) from sec1)", sqlconn1)
            total1 = Convert.ToDouble(sqlcomm.ExecuteScalar())
            sqlconn1.Close()
        End Using
        Return total1
    End Function
End Class
