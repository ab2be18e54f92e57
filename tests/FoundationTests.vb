''' <summary>
''' What every job rests on: the trial and edition checks, which refuse here, and
''' current-culture strings summed by date range.
''' </summary>
Public Class FoundationTests
    Public Sub TestTrialAndEditionChecksRefuseWhatTheyCannotRead()
        Dim cu As New calnevel.checkuse1
        Harness.Check(Not cu.checkuse(), "no tblv1 row: refused")
        Harness.Exec("insert into tblv1(nuse) values('20')")
        Harness.Check(Not cu.checkuse(), "a use count that does not decrypt: refused")
        Dim passed As Boolean
        Try
            passed = (New calnevel.cedition1).checkedition("not a licence key")
        Catch ex As Exception
            passed = False
        End Try
        Harness.Check(Not passed, "a text that is no key: refused")
    End Sub

    Public Sub TestDashboardSumsCultureStringsInTheDateRange()
        ' Dates and numbers go in as current-culture strings, as the program sends them.
        For Each d In {New Date(2014, 1, 5), New Date(2014, 2, 10), New Date(2014, 3, 1)}
            Harness.Exec("insert into tr1(payee,date,amount,credit1,fitid) values('x',@p0,@p1,@p2,@p3)", CStr(d), CStr(10.25), CStr(100), Guid.NewGuid().ToString())
        Next
        Dim db As New calnevel.dashboard1
        db.calc1(New Date(2014, 1, 1), New Date(2014, 2, 28))
        Harness.Same(20.5, db.texpense1, "expense in range")
        Harness.Same(200.0, db.tcredit1, "credit in range")
        db.calc1(New Date(2015, 1, 1), New Date(2015, 2, 28))
        Harness.Same(0.1, db.texpense1, "no rows: the 0.1 marker")
    End Sub
End Class
