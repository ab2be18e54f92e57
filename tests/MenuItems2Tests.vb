''' <summary>
''' Menu items with no screen, part 2 (R4, R7, R11 of MDIParent1 in src/Form1.vb): activation, the
''' Saving Goal reports and the calculators.
''' </summary>
Public Class MenuItems2Tests
    Private Shared Sub Run(ByVal sql As String, ByVal ParamArray values() As Object)
        Using c1 As New SqlCeConnection(calnevel.My.MySettings.Default.Test11ConnectionString)
            c1.Open()
            Dim sc1 As New SqlCeCommand(sql, c1)
            For i As Integer = 0 To values.Length - 1
                sc1.Parameters.AddWithValue("@p" & i, values(i))
            Next
            sc1.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub TestActivationRefusesABadKeyAndKeepsTheOldOne()
        calnevel.My.MySettings.Default.license1 = "old"
        Dim f As New calnevel.MDIParent1
        Harness.Check(Not f.activate1("not a licence key"), "bad key refused")
        Harness.Same("old", calnevel.My.MySettings.Default.license1, "bad key not kept")
    End Sub

    Public Sub TestSavingGoalReports()
        ' The period InputBoxes are answered with their defaults: this year.
        Dim y As Integer = Now.Year
        Run("insert into tr11(payee,date,category,amount,credit1) values('Salary',@p0,'Income',0,5000)", New Date(y, 1, 10))
        Run("insert into tr11(payee,date,category,amount,credit1) values('Shop',@p0,'Food',3000,0)", New Date(y, 2, 10))
        Run("insert into tr11(payee,date,category,amount,credit1) values('Flat',@p0,'Rent',500,0)", New Date(y, 3, 10))
        Run("insert into tr1(payee,date,category,amount,credit1) values('Salary',@p0,'Income',0,4000)", New Date(y, 1, 15))
        Run("insert into tr1(payee,date,category,amount,credit1) values('Shop',@p0,'Food',3500,0)", New Date(y, 1, 20))
        Run("insert into tr1(payee,date,category,amount,credit1) values('Shop',@p0,'Food',100,0)", New Date(y, 2, 5))
        Dim f As New calnevel.MDIParent1
        f.EstimatedVsActualsToolStripMenuItem.PerformClick()
        Dim m As String = Harness.Messages.Last()
        Harness.Check(m.Contains("Estimated savings: 1500.00") AndAlso m.Contains("Actual savings: 400.00") AndAlso m.Contains("Deviation: -1100.00"), "estimated vs actuals: " & m)
        f.ReviewMyPlanToolStripMenuItem.PerformClick()
        m = Harness.Messages.Last()
        Harness.Check(m.Contains("Food: expenses 3000.00, income 0.00") AndAlso m.Contains("Income: expenses 0.00, income 5000.00") AndAlso m.Contains("Rent: expenses 500.00") AndAlso m.Contains("Planned savings: 1500.00"), "review my plan: " & m)
        ' 30 of 180 days gone with 500 saved: 3000 at the end; the Feb 5 expense is still to come.
        Dim sg As New calnevel.savinggoal1
        m = sg.projected1(New Date(y, 1, 1), New Date(y, 1, 1).AddDays(179), New Date(y, 1, 30))
        Harness.Check(m.Contains("to " & New Date(y, 1, 30).ToShortDateString & ": 500.00") AndAlso m.Contains("Projected savings: 3000.00") AndAlso m.Contains("Projected deviation: 1500.00"), "projected: " & m)
        Harness.Same("The period has not started yet.", sg.projected1(New Date(y, 1, 1), New Date(y, 6, 1), New Date(y - 1, 12, 31)), "before the period")
    End Sub

    Public Sub TestCalculatorsAgainstHandWorkedFigures()
        Dim c As New calnevel.calculators1
        ' 1.01^12 = 1.12682503
        Harness.Same(12682.5, Math.Round(c.savings1(1000, 12, 1), 2), "savings")
        Harness.Same(2400.0, c.savings1(100, 0, 2), "savings at 0%")
        Harness.Same(1000.0, Math.Round(c.target1(12682.5, 12, 1), 2), "target")
        ' 1000 * 1.1^10 = 2593.74 a month, for 120 months.
        Harness.Same(311249.1, Math.Round(c.retirement1(50, 60, 70, 1000, 10), 2), "retirement")
        Harness.Same(8884.88, Math.Round(c.emi1(100000, 12, 12), 2), "emi")
        Harness.Same(100.0, c.emi1(1200, 0, 12), "emi at 0%")
        ' -ln(1 - 0.1) / ln(1.01) = 10.59
        Harness.Same(11.0, c.months1(100000, 12, 10000), "months")
        Harness.Same(4.0, c.months1(1000, 0, 300), "months at 0%")
        Harness.Check(Double.IsInfinity(c.months1(100000, 12, 1000)), "payment equal to the interest never clears the debt")
    End Sub

    Public Sub TestCalculatorGivesAMessageForAnEmptyField()
        Dim f As New calnevel.MDIParent1
        f.ToolStripMenuItem6.PerformClick()
        Harness.Check(Harness.Messages.Any(Function(x) x.Contains("Loan amount: please enter a number.")), "empty field message")
        Harness.Check(Not Harness.Messages.Any(Function(x) x.Contains("Your EMI")), "no answer")
    End Sub

    Public Sub TestNetWorthAddsBalancesAndStocks()
        Run("insert into tbalances1(name1,balance) values('Bank',1000)")
        Run("insert into tbalances1(name1,balance) values('Card',-250.5)")
        Run("insert into sec1(sec1,qty,pv1) values('ABC',10,12.5)")
        Harness.Same(874.5, (New calnevel.calculators1).networth1(), "net worth")
    End Sub
End Class
