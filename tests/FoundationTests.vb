''' <summary>
''' What every job rests on: the trial and edition checks (J37), current-culture strings summed
''' by date range, typed TableAdapters on the database, and counts read with GetInt32.
''' </summary>
Public Class FoundationTests
    Public Sub TestTrialCounterAndEdition()
        Dim cu As New calnevel.checkuse1
        Harness.Check(Not cu.checkuse(), "no tblv1 row: refused")
        Dim sc As New cs4.StringCipher
        Harness.Exec("insert into tblv1(nuse) values(@p0)", sc.EncryptString128Bit("20", "PASSPHRASE_PLACEHOLDER"))
        Harness.Check(cu.checkuse(), "uses left: allowed")
        Harness.Check(Harness.Messages.Last().Contains("15 use(s) left"), "uses shown")
        Using c1 As New SqlCeConnection(calnevel.My.MySettings.Default.Test11ConnectionString)
            c1.Open()
            Dim stored As String = CStr(New SqlCeCommand("select nuse from tblv1", c1).ExecuteScalar())
            Harness.Same("19", sc.DecryptString128Bit(stored, "PASSPHRASE_PLACEHOLDER"), "one use less stored")
        End Using
        Harness.Exec("update tblv1 set nuse=@p0", sc.EncryptString128Bit("4", "PASSPHRASE_PLACEHOLDER"))
        Harness.Check(Not cu.checkuse11(), "too few uses: refused")
        Dim ce As New calnevel.cedition1
        Harness.Check(ce.checkedition(sc.EncryptString128Bit("Platinum 2010", "YOUR_LICENSE_PASSPHRASE")), "Platinum key")
        Harness.Check(Not ce.checkedition(sc.EncryptString128Bit("Gold 2010", "YOUR_LICENSE_PASSPHRASE")), "other edition")
        Dim wrongPass As Boolean = False
        Try
            ce.checkedition(sc.EncryptString128Bit("Platinum 2010", "another passphrase"))
        Catch ex As Exception
            wrongPass = True
        End Try
        Harness.Check(wrongPass, "a key made with another passphrase is refused")
    End Sub

    Public Sub TestDashboardSumsCultureStringsInTheDateRange()
        ' Dates and numbers go in as current-culture strings, as the program sends them.
        For Each d In {New Date(2014, 1, 5), New Date(2014, 2, 10), New Date(2014, 3, 1)}
            Harness.Exec("insert into tr1(payee,date,amount,credit1) values('x',@p0,@p1,@p2)", CStr(d), CStr(10.25), CStr(100))
        Next
        Dim db As New calnevel.dashboard1
        db.calc1(New Date(2014, 1, 1), New Date(2014, 2, 28))
        Harness.Same(20.5, db.texpense1, "expense in range")
        Harness.Same(200.0, db.tcredit1, "credit in range")
        db.calc1(New Date(2015, 1, 1), New Date(2015, 2, 28))
        Harness.Same(0.1, db.texpense1, "no rows: the 0.1 marker")
    End Sub

    Public Sub TestTableAdapterFillAndUpdate()
        Dim ds As New calnevel.DataSet1
        Dim ta As New calnevel.DataSet1TableAdapters.category1TableAdapter
        ta.Fill(ds.category1)
        ds.category1.Addcategory1Row("Food", 100)
        ds.category1.Addcategory1Row("Rent", 900)
        ta.Update(ds.category1)
        ds = New calnevel.DataSet1
        ta.Fill(ds.category1)
        Harness.Same(2, ds.category1.Rows.Count, "inserted")
        ds.category1.Rows(0)("budget") = 150
        ds.category1.Rows(1).Delete()
        ta.Update(ds.category1)
        ds = New calnevel.DataSet1
        ta.Fill(ds.category1)
        Harness.Same(1, ds.category1.Rows.Count, "deleted")
        Harness.Same(150.0, Convert.ToDouble(ds.category1.Rows(0)("budget")), "edited")
    End Sub

    Public Sub TestGetcountReadsEitherTable()
        Harness.Exec("insert into tr1(payee,date,amount,credit1) values('x','1/5/2014','1','0')")
        Harness.Exec("insert into rules1(payee,category) values('a','b')")
        Harness.Exec("insert into rules1(payee,category) values('c','d')")
        Dim tm As New calnevel.TransactionManager
        tm.rules1 = "csv1"
        Harness.Same(1, tm.getcount1(), "tr1")
        tm.rules1 = "rules1"
        Harness.Same(2, tm.getcount1(), "rules1")
    End Sub
End Class
