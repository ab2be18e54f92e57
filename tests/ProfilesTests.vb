''' <summary>
''' Profiles and Export / Import for Mobile Edition: profiles saved in Test12 under their name and loaded into Test11
''' (loadprofile1, mergeprofile1, deleteprofilesall1, File > Save Profile, backupsync1/2).
''' </summary>
Public Class ProfilesTests
    ''' <summary>
    ''' T11 holds the working data of the profile in use. T12 holds every saved profile, with its
    ''' rows marked by the profile name.
    ''' </summary>
    Private ReadOnly T11 As String = calnevel.My.MySettings.Default.Test11ConnectionString
    Private ReadOnly T12 As String = calnevel.My.MySettings.Default.Test12ConnectionString

    ''' <summary>
    ''' Runs each statement in order on one open connection, so a later statement sees the rows of
    ''' an earlier one.
    ''' </summary>
    Private Shared Sub Exec(ByVal cs As String, ByVal ParamArray sql() As String)
        Using c1 As New SqlCeConnection(cs)
            c1.Open()
            For Each s As String In sql
                Dim cmd As New SqlCeCommand(s, c1)
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>The rows of a select as "a|b|c" lines, sorted.</summary>
    Private Shared Function Rows(ByVal cs As String, ByVal sql As String) As String
        Dim list As New List(Of String)
        Using c1 As New SqlCeConnection(cs)
            c1.Open()
            Dim r1 As SqlCeDataReader = New SqlCeCommand(sql, c1).ExecuteReader()
            While r1.Read()
                Dim v(r1.FieldCount - 1) As String
                For i As Integer = 0 To r1.FieldCount - 1
                    ' Convert.ToString turns a DBNull into an empty string, so a NULL shows as an
                    ' empty field.
                    v(i) = Convert.ToString(r1.GetValue(i))
                Next
                list.Add(String.Join("|", v))
            End While
            r1.Close()
        End Using
        ' Sorting makes comparisons independent of row order. An empty result gives an empty
        ' string.
        list.Sort()
        Return String.Join(vbLf, list)
    End Function

    ''' <summary>Working data of the profile in use, in every table a profile saves.</summary>
    Private Function Working() As String
        ' The # separators mark where each table's rows end, so a row that moves from one table to
        ' another still changes the snapshot.
        Return Rows(T11, "select payee,date,category,amount,credit1,accounts1,fitid from tr1") & "#" &
            Rows(T11, "select payee,amount,link from tr11") & "#" &
            Rows(T11, "select category,budget from category1") & "#" &
            Rows(T11, "select payee,category from rules1") & "#" &
            Rows(T11, "select payee,category from essentials1") & "#" &
            Rows(T11, "select taxp1,short1 from tax") & "#" &
            Rows(T11, "select payee,tax from tax1") & "#" &
            Rows(T11, "select name1,acctid,type1,balance,date1 from tbalances1") & "#" &
            Rows(T11, "select name,relationship from tblfam1") & "#" &
            Rows(T11, "select sec1,qty from securities1") & "#" &
            Rows(T11, "select name,email from friendsall1") & "#" &
            Rows(T11, "select payee,amount from friendstr1") & "#" &
            Rows(T11, "select name1,type1 from tblassets1") & "#" &
            Rows(T11, "select assetname1,payee,amount from tblassetstr1")
    End Function

    Private Sub EnterWorkingData()
        ' One row goes into each table the snapshot reads, so a save or load that skips any table
        ' shows up as a difference.
        Exec(T11, "insert into tr1 (payee,date,category,description,links,essentials1,amount,credit1,accounts1,date1,fitid) values ('Shop','2014-01-05','Food','','','',12.5,0,'Bank','2014-01-05','F1')",
            "insert into tr11 (payee,date,description,category,link,essentials1,amount,credit1) values ('Rent','2014-02-01','','Home','','',300,0)",
            "insert into category1 (category,budget) values ('Food',100)",
            "insert into rules1 (payee,category) values ('Shop','Food')",
            "insert into essentials1 (payee,category) values ('Shop','Essential')",
            "insert into tax (taxp1,short1) values ('80C','c')",
            "insert into tax1 (payee,tax) values ('Shop','80C')",
            "insert into tbalances1 (name1,acctid,type1,balance,date1) values ('Bank','A1','Bank',500,'2014-01-05')",
            "insert into tblfam1 (name,relationship,bdate1) values ('Ravi','Son','2010-03-04')",
            "insert into securities1 (sec1,buy1,bcom1,sale1,scom1,buydate1,saledate1,comments,qty) values ('INFY',10,1,0,0,'2014-01-02','2014-01-02','',5)",
            "insert into friendsall1 (name,email) values ('Joe','j@x')",
            "insert into friendstr1 (payee,date,amount,credit1,description) values ('Joe','2014-01-06',7,0,'')",
            "insert into tblassets1 (name1,description,type1) values ('Car','','Vehicle')",
            "insert into tblassetstr1 (assetname1,payee,date,amount,credit1) values ('Car','Garage','2014-01-07',40,0)")
    End Sub

    ''' <summary>
    ''' A new name creates the profile. An existing name loads that profile only if the password
    ''' matches.
    ''' </summary>
    Private Sub ClickProfile(ByVal f As calnevel.loadprofile1, ByVal name As String, ByVal password As String)
        f.TextBox1.Text = name
        f.TextBox2.Text = password
        f.Button1.PerformClick()
    End Sub

    Public Sub TestCreateProfileThenWrongPasswordIsRefused()
        ' The profile in use is first set to another name, so the switch to the new profile can be
        ' observed.
        calnevel.My.MySettings.Default.profile = "old"
        Dim f As calnevel.loadprofile1 = calnevel.My.MyProject.Forms.loadprofile1
        f.Show()
        ClickProfile(f, "anna", "pw")
        Harness.Check(Harness.Messages.Last().Contains("Profile created"), "created")
        Harness.Same("anna|pw", Rows(T12, "select profiles1,password from tblprofilesall1"), "profile row")
        Harness.Same("anna", calnevel.My.MySettings.Default.profile, "profile in use")
        ' An existing name is not created again, and its wrong password loads nothing.
        calnevel.My.MySettings.Default.profile = "old"
        ' This row must survive the refused load, which shows that nothing was loaded or cleared.
        Exec(T11, "insert into category1 (category,budget) values ('Mine',1)")
        ClickProfile(f, "anna", "bad")
        Harness.Check(Harness.Messages.Last().Contains("Invalid"), "refused")
        Harness.Same("anna|pw", Rows(T12, "select profiles1,password from tblprofilesall1"), "no second row")
        Harness.Same("old", calnevel.My.MySettings.Default.profile, "profile in use kept")
        Harness.Same("Mine|1", Rows(T11, "select category,budget from category1"), "working data kept")
    End Sub

    Public Sub TestSaveThenLoadProfileBringsBackItsData()
        Dim f As calnevel.loadprofile1 = calnevel.My.MyProject.Forms.loadprofile1
        f.Show()
        ' The first click creates the profile and makes it the one in use, so the save below files
        ' the working data under it.
        ClickProfile(f, "anna", "pw")
        EnterWorkingData()
        Dim before As String = Working()
        Dim m As New calnevel.MDIParent1
        m.SaveToolStripMenuItem.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("Profile saved"), "saved")
        ' Another profile's data is in use, then anna is loaded back.
        ClickProfile(f, "ben", "pw2")
        ' Deleting and adding rows while the second profile is in use means the later load must
        ' replace the working tables, not add to them.
        Exec(T11, "delete from tblassets1", "delete from tbalances1", "insert into tr1 (payee,date,amount,credit1,fitid) values ('Other','2015-01-01',1,0,'F9')")
        ClickProfile(f, "anna", "pw")
        Harness.Check(Harness.Messages.Last().Contains("Profile loaded"), "loaded")
        Harness.Same("anna", calnevel.My.MySettings.Default.profile, "profile in use")
        ' Equal snapshots prove that every table came back exactly, with nothing of the second
        ' profile left.
        Harness.Same(before, Working(), "same data back")
    End Sub

    Public Sub TestSaveAndExportCopyEveryRowInADayFirstCommaCulture()
        calnevel.My.MySettings.Default.profile = "anna"
        EnterWorkingData()
        ' This row has no category and a NULL date1, so the save must also handle missing values.
        Exec(T11, "insert into tr1 (payee,date,amount,credit1,fitid,date1) values ('Bus','2014-01-06',2.5,0,'F2',NULL)")
        ' A German culture writes decimals with a comma and dates day first, so any value passed
        ' through text in the local format would change or fail here.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim m As New calnevel.MDIParent1
        m.SaveToolStripMenuItem.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("Profile saved"), "saved, the row with no date1 too")
        Dim trSql As String = "select payee,date,amount from tr1", balanceSql As String = "select name1,balance,date1 from tbalances1"
        Dim source As String = Rows(T11, trSql) & "#" & Rows(T11, balanceSql)
        ' Each row must reach T12 with the same date, amount and balance text as it has in T11.
        Harness.Same(source, Rows(T12, trSql) & "#" & Rows(T12, balanceSql), "saved as in Test11")
        ' The saved rows are removed, so the export below must write them again by itself.
        Exec(T12, "delete from tr1", "delete from tbalances1")
        m.Show()
        m.ExportForMobileEditionToolStripMenuItem.PerformClick()
        ' The export menu item opens the export form, and that form's button runs the copy.
        calnevel.My.MyProject.Forms.backupsync1.Button1.PerformClick()
        Harness.Same(source, Rows(T12, trSql) & "#" & Rows(T12, balanceSql), "exported as in Test11")
    End Sub

    Public Sub TestMergeMultipliesAmountsByFactorAndKeepsData()
        calnevel.My.MySettings.Default.profile = "anna"
        ' The second profile is written straight into T12 with one transaction and one balance,
        ' giving the merge known amounts to multiply.
        Exec(T12, "insert into tblprofilesall1 (profiles1,password) values ('anna','pw'),('ben','pw2')",
            "insert into tr1 (payee,date,category,description,links,essentials1,amount,credit1,accounts1,date1,fitid,profile) values ('Cafe','2014-03-01','Food','','','',10,0,'Card','2014-03-01','B1','ben')",
            "insert into tbalances1 (name1,acctid,type1,balance,date1,profile) values ('Card','C1','Credit',200,'2014-03-01','ben')")
        EnterWorkingData()
        Dim f As calnevel.mergeprofile1 = calnevel.My.MyProject.Forms.mergeprofile1
        f.Show()
        Harness.Check(f.ComboBox1.Items.Contains("ben"), "profiles listed")
        f.ComboBox1.Text = "ben"
        f.TextBox2.Text = "bad"
        ' The factor is typed as text, and 2 doubles the merged amounts.
        f.TextBox3.Text = "2"
        f.Button1.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("Invalid"), "wrong password refused")
        ' The refused password leaves only the working row.
        Harness.Same("Shop|12.5", Rows(T11, "select payee,amount from tr1"), "nothing merged")
        f.TextBox2.Text = "pw2"
        f.Button1.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("Profile merged"), "merged")
        ' Cafe becomes 10 * 2 = 20, and the working Shop row at 12.5 is not changed.
        Harness.Same("Cafe|20" & vbLf & "Shop|12.5", Rows(T11, "select payee,amount from tr1"), "amounts times the factor, own kept")
        ' Card becomes 200 * 2 = 400, and the working Bank balance of 500 is kept.
        Harness.Same("Bank|500" & vbLf & "Card|400", Rows(T11, "select name1,balance from tbalances1"), "balances")
        Harness.Same("anna", calnevel.My.MySettings.Default.profile, "profile in use stays")
    End Sub

    Public Sub TestDeleteRemovesOnlyTheNamedProfile()
        calnevel.My.MySettings.Default.profile = "anna"
        ' Each entry is table:column, where the column holds the profile name; the column name
        ' differs between tables.
        Dim tables As String() = {"tr1:profile", "tr11:profiles1", "category1:profile", "rules1:profile", "essentials1:profile", "tax:profile", "tax1:profile",
            "tbalances1:profile", "tblfam1:profiles1", "securities1:profile", "sec1:profile", "friendsall1:profiles1", "friendstr1:profiles1", "tblassets1:profiles1", "tblassetstr1:profiles1"}
        Exec(T12, "insert into tblprofilesall1 (profiles1,password) values ('anna','pw'),('ben','pw2')")
        For Each t As String In tables
            Dim p() As String = t.Split(":"c)
            ' Every table gets two rows, one per profile, so the later loop shows whether the
            ' other profile's rows are all gone and the first's all kept.
            Exec(T12, "insert into " & p(0) & " (" & p(1) & ") values ('anna'),('ben')")
        Next
        Dim f As New calnevel.deleteprofilesall1
        f.Show()
        ' Deleting the profile in use must be refused even with its correct password.
        f.ComboBox1.SelectedItem = "anna"
        f.TextBox1.Text = "pw"
        f.Button1.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("your own profile"), "own profile refused")
        f.ComboBox1.SelectedItem = "ben"
        f.TextBox1.Text = "bad"
        f.Button1.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("Invalid"), "wrong password refused")
        f.TextBox1.Text = "pw2"
        f.Button1.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("Profile deleted"), "deleted " & String.Join(" / ", Harness.Messages))
        Harness.Same("anna", Rows(T12, "select profiles1 from tblprofilesall1"), "profile list")
        For Each t As String In tables
            Dim p() As String = t.Split(":"c)
            ' Each table must keep only the row of the profile in use.
            Harness.Same("anna", Rows(T12, "select " & p(1) & " from " & p(0)), p(0))
        Next
        Harness.Same("anna", calnevel.My.MySettings.Default.profile, "profile in use stays")
    End Sub

    Public Sub TestExportAndImportForMobileEdition()
        calnevel.My.MySettings.Default.profile = "anna"
        EnterWorkingData()
        Dim before As String = Working()
        Dim m As New calnevel.MDIParent1
        m.Show()
        m.ExportForMobileEditionToolStripMenuItem.PerformClick()
        calnevel.My.MyProject.Forms.backupsync1.Button1.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("exported"), "exported")
        Harness.Same("Shop|12.5|anna", Rows(T12, "select payee,amount,profile from tr1"), "tr1 in Test12")
        ' After the export, the zero sale and the empty comment must not have been turned into
        ' NULL in the working securities row.
        Harness.Same("False|False", Rows(T11, "select sale1 is null, comments is null from securities1"), "a zero sale and an empty comment stay")
        ' These working rows are deleted, so the import must bring them back from T12.
        Exec(T11, "delete from tr1", "delete from tbalances1", "delete from tblassetstr1")
        m.ImportForMobileEditionToolStripMenuItem.PerformClick()
        calnevel.My.MyProject.Forms.backupsync2.Button1.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("imported"), "imported")
        Harness.Same(before, Working(), "same data back")
    End Sub
End Class
