''' <summary>
''' Menu items of MDIParent1 in src/Form1.vb with no screen, part 2, and Automate > JustMimic:
''' messages, help, configuration, activation, the Saving Goal reports and the calculators, each
''' clicked with its InputBox answers typed.
''' </summary>
Public Class MenuItems2Tests
    ''' <summary>Clicks the item with these texts typed into its InputBoxes; the message it ends with.</summary>
    Private Shared Function Answer(ByVal item As ToolStripItem, ByVal ParamArray typed() As String) As String
        ' Each typed text is queued before the click so the item's InputBoxes take them in order.
        ' The result is the last recorded message, so an item that shows several messages is
        ' judged only by its final one.
        For Each t As String In typed
            Harness.Typed.Enqueue(t)
        Next
        item.PerformClick()
        Return Harness.Messages.Last()
    End Function

    Public Sub TestAboutShowsTitleAndVersion()
        Dim f As New calnevel.MDIParent1
        ' The expected text is built from the form's own caption and the assembly version on the
        ' next line, so the check follows a change to either without an edit here.
        Harness.Check(Answer(f.AboutToolStripMenuItem).Contains(f.Text & vbNewLine & "Version " & calnevel.My.MyProject.Application.Info.Version.ToString), "about")
    End Sub

    Public Sub TestContentsAndHelpButtonShowTheHelpTexts()
        Dim f As New calnevel.MDIParent1
        Dim he As New calnevel.helpall1
        ' The toolbar help button and the Contents menu item must both show the same combined
        ' text: the profile help followed by the JustMimic help.
        For Each item As ToolStripItem In {f.ContentsToolStripMenuItem, f.HelpToolStripButton}
            ' Carriage returns are stripped from the shown message and from the expected help
            ' texts, so a CRLF versus LF difference cannot fail the Contains checks.
            Dim m As String = Answer(item).Replace(vbCr, "")
            Harness.Check(m.Contains(he.getprofile1().Replace(vbCr, "")) AndAlso m.Contains(he.getjustmimic1().Replace(vbCr, "")), item.Name & " help")
        Next
    End Sub

    Public Sub TestJustMimicShowsItsHelp()
        Dim f As New calnevel.MDIParent1
        Harness.Check(Answer(f.JustMimicToolStripMenuItem).Replace(vbCr, "").Contains((New calnevel.helpall1).getjustmimic1().Replace(vbCr, "")), "JustMimic help")
    End Sub

    Public Sub TestConfigurationSetsTheDownloadFolder()
        Dim f As New calnevel.MDIParent1
        Dim dir1 As String = IO.Path.GetTempPath()
        ' The temp folder path is typed into the single InputBox. The test then reads the saved
        ' setting, so the item must both report and store the same string.
        Harness.Check(Answer(f.ConfigurationToolStripMenuItem, dir1).Contains("Download folder set to " & dir1), "told")
        Harness.Same(dir1, calnevel.My.MySettings.Default.importdir1, "importdir1")
    End Sub

    Public Sub TestFixedDepositsAndFamilyFinancePlanningAreNotInThisEdition()
        Dim f As New calnevel.MDIParent1
        Harness.Check(Answer(f.AddFixedDepositsAndInvestmentsToolStripMenuItem).Contains("Fixed Deposits and Investments is not available"), "add")
        Harness.Check(Answer(f.ViewFixedDepositsAndInvestmentsToolStripMenuItem).Contains("Fixed Deposits and Investments is not available"), "view")
        Harness.Check(Answer(f.FamilyFinancePlanningToolStripMenuItem).Contains("Family Finance Planning is not available"), "family finance planning")
    End Sub

    Public Sub TestPrintPreviewWithNoScreenOpen()
        Dim f As New calnevel.MDIParent1
        Harness.Check(Answer(f.PrintPreviewToolStripButton).Contains("Open a screen to preview it."), "print preview")
    End Sub

    Public Sub TestActivationRefusesATypedKey()
        ' The licence setting is cleared first so the later equality check proves that a refused
        ' key leaves it empty, not equal to a leftover value.
        calnevel.My.MySettings.Default.license1 = ""
        Dim f As New calnevel.MDIParent1
        Harness.Check(Answer(f.ToolStripMenuItem5, "not a licence key").Contains("The licence key is not valid"), "refused")
        Harness.Same("", calnevel.My.MySettings.Default.license1, "nothing stored")
    End Sub

    Public Sub TestSavingGoalReports()
        ' A 180-day period whose 30th day is today.
        Dim d1 As Date = Now.Date.AddDays(-29), d2 As Date = d1.AddDays(179)
        ' Both ends of the period are typed as short date strings in the current culture, as a
        ' user would type them.
        Dim p1 As String = d1.ToShortDateString, p2 As String = d2.ToShortDateString
        ' Planned rows go to tr11 and actual rows to tr1. The plan rows fall on period days 10, 41
        ' and 69, and the actual rows on days 15, 20 and 36, all inside the 180 days.
        Harness.Exec("insert into tr11(payee,date,category,amount,credit1) values('Salary',@p0,'Income',0,5000)", d1.AddDays(9))
        Harness.Exec("insert into tr11(payee,date,category,amount,credit1) values('Shop',@p0,'Food',3000,0)", d1.AddDays(40))
        Harness.Exec("insert into tr11(payee,date,category,amount,credit1) values('Flat',@p0,'Rent',500,0)", d1.AddDays(68))
        Harness.Exec("insert into tr1(payee,date,category,amount,credit1,fitid) values('Salary',@p0,'Income',0,4000,'1')", d1.AddDays(14))
        Harness.Exec("insert into tr1(payee,date,category,amount,credit1,fitid) values('Shop',@p0,'Food',3500,0,'2')", d1.AddDays(19))
        Harness.Exec("insert into tr1(payee,date,category,amount,credit1,fitid) values('Shop',@p0,'Food',100,0,'3')", d1.AddDays(35))
        Dim f As New calnevel.MDIParent1
        Dim m As String = Answer(f.EstimatedVsActualsToolStripMenuItem, p1, p2)
        ' Traced: the plan is 5000 - 3000 - 500 = 1500. The actuals are 4000 - 3500 - 100 = 400,
        ' with the day-36 row counted because the whole period is taken. Then 400 - 1500 = -1100.
        Harness.Check(m.Contains("Estimated savings: 1500.00") AndAlso m.Contains("Actual savings: 400.00") AndAlso m.Contains("Deviation: -1100.00"), "estimated vs actuals: " & m)
        m = Answer(f.ReviewMyPlanToolStripMenuItem, p1, p2)
        ' The review groups the planned rows by category and gives each category its expense and
        ' income sums.
        Harness.Check(m.Contains("Food: expenses 3000.00, income 0.00") AndAlso m.Contains("Income: expenses 0.00, income 5000.00") AndAlso m.Contains("Rent: expenses 500.00") AndAlso m.Contains("Planned savings: 1500.00"), "review my plan: " & m)
        ' 30 of 180 days gone with 500 saved: 3000 at the end; the expense of day 36 is still to come.
        m = Answer(f.ProjectedSavingsToolStripMenuItem, p1, p2)
        ' The 500 comes from the day-15 and day-20 rows, 4000 - 3500; the day-36 row lies after
        ' today. The projected deviation is the 3000 projection less the 1500 plan, which is 1500.
        Harness.Check(m.Contains("to " & Now.Date.ToShortDateString & ": 500.00") AndAlso m.Contains("Projected savings: 3000.00") AndAlso m.Contains("Projected deviation: 1500.00"), "projected: " & m)
        ' A start date of tomorrow leaves no elapsed days to scale from, so the item must answer
        ' with a message instead of a projection.
        Harness.Check(Answer(f.ProjectedSavingsToolStripMenuItem, Now.Date.AddDays(1).ToShortDateString, p2).Contains("The period has not started yet."), "before the period")
    End Sub

    Public Sub TestCalculatorsAgainstHandWorkedFigures()
        Dim f As New calnevel.MDIParent1
        ' 1.01^12 = 1.12682503
        Harness.Check(Answer(f.MySavingsCalculatorToolStripMenuItem, "1000", "12", "1").Contains("Your savings after 1 years: 12682.50"), "savings")
        ' At 0% the annuity formula would divide by the rate, so the expected answer is the plain
        ' sum 100 * 24 months = 2400.
        Harness.Check(Answer(f.MySavingsCalculatorToolStripMenuItem, "100", "0", "2").Contains("Your savings after 2 years: 2400.00"), "savings at 0%")
        ' This is the inverse of the first savings case: 12682.5 * 0.01 / (1.01^12 - 1) = 1000.00.
        Harness.Check(Answer(f.MyTargetInvestmentToolStripMenuItem, "12682.5", "12", "1").Contains("Invest 1000.00 every month to reach 12682.50 in 1 years."), "target")
        ' 1000 * 1.1^10 = 2593.74 a month, for 120 months; saved at 0% over 120 months.
        Harness.Check(Answer(f.MyRetirementPlanningToolStripMenuItem, "50", "60", "70", "1000", "10", "0").Contains("You need 311249.10 at retirement. Save 2593.74 every month until then."), "retirement, target at 0%")
        ' With r = 0.01 and n = 12, EMI = 100000 * r * 1.01^12 / (1.01^12 - 1) = 1000 * 1.126825 /
        ' 0.126825 = 8884.88.
        Harness.Check(Answer(f.ToolStripMenuItem6, "100000", "12", "12").Contains("Your EMI: 8884.88"), "emi")
        ' At 0% the payment is the plain quotient 1200 / 12 = 100.
        Harness.Check(Answer(f.AmountToolStripMenuItem, "1200", "0", "12").Contains("Pay 100.00 every month to be debt free in 12 months."), "debt free amount at 0%")
        ' -ln(1 - 0.1) / ln(1.01) = 10.59
        Harness.Check(Answer(f.MonthsToolStripMenuItem, "100000", "12", "10000").Contains("You will be debt free in 11 months."), "months")
        ' 1000 / 300 = 3.33, which is rounded up to 4.
        Harness.Check(Answer(f.MonthsToolStripMenuItem, "1000", "0", "300").Contains("You will be debt free in 4 months."), "months at 0%")
        ' The 1% monthly interest on 100000 is exactly 1000, so 1 - 0.01 * 100000 / 1000 is 0, its
        ' logarithm does not exist, and the item must say so.
        Harness.Check(Answer(f.MonthsToolStripMenuItem, "100000", "12", "1000").Contains("does not cover the interest"), "payment equal to the interest never clears the debt")
    End Sub

    Public Sub TestCalculatorGivesAMessageForAnEmptyField()
        Dim f As New calnevel.MDIParent1
        ' Clicked with nothing queued, so the first InputBox gets no text. Both checks search
        ' every message, not only the last one.
        f.ToolStripMenuItem6.PerformClick()
        Harness.Check(Harness.Messages.Any(Function(x) x.Contains("Loan amount: please enter a number.")), "empty field message")
        Harness.Check(Not Harness.Messages.Any(Function(x) x.Contains("Your EMI")), "no answer")
    End Sub

    Public Sub TestNetWorthAddsBalancesAndStocks()
        Harness.Exec("insert into tbalances1(name1,balance) values('Bank',1000)")
        Harness.Exec("insert into tbalances1(name1,balance) values('Card',-250.5)")
        Harness.Exec("insert into securities1(sec1,qty,buydate1) values('ABC',10,'2014-01-02')")
        Harness.Exec("insert into secdata1(code1,sec1,eod1,date1) values('ABC','ABC',12.5,'2014-04-01')")
        ' The balances give 1000 - 250.5 = 749.5, and 10 shares at the stored end-of-day price of
        ' 12.5 add 125, so the total is 874.50.
        Harness.Check(Answer((New calnevel.MDIParent1).EstimateNetWorthToolStripMenuItem).Contains("stocks): 874.50"), "net worth")
    End Sub
End Class
