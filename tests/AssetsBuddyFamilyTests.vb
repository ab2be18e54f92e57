''' <summary>
''' Capital assets, buddy split and family, opened from MDIParent1's menus.
''' </summary>
Public Class AssetsBuddyFamilyTests
    ''' <summary>
    ''' Pumps 50 ms so that a form opened by a menu click gets shown, then takes the visible MDI
    ''' child of type T; Single fails the test when there is no such child or more than one.
    ''' </summary>
    Private Shared Function Child(Of T As Form)(ByVal f As calnevel.MDIParent1) As T
        Harness.Pump(50)
        Return f.MdiChildren.OfType(Of T)().Single(Function(x) x.Visible)
    End Function

    Private Shared Sub ClickLink(ByVal l As LinkLabel)
        ' OnLinkClicked is protected, so it is reached by reflection and raises LinkClicked for
        ' the label's first link as a user click would; the label must have at least one link.
        GetType(LinkLabel).GetMethod("OnLinkClicked", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    Private Shared Function Scalar(ByVal sql As String) As String
        ' Each call opens its own connection to Test11, so it sees only what the forms have
        ' already written; Convert.ToString turns count(*) into text such as "2" and turns a null
        ' aggregate into "".
        Using c As New SqlCeConnection(calnevel.My.MySettings.Default.Test11ConnectionString)
            c.Open()
            Return Convert.ToString(New SqlCeCommand(sql, c).ExecuteScalar())
        End Using
    End Function

    Private Shared Sub AddTransaction(ByVal payee As String, ByVal d As Date, ByVal amount As Double, ByVal credit As Double)
        ' Goes through Harness.Exec as typed @p0..@p4 parameters, and fitid gets a fresh Guid on
        ' every call, so two otherwise equal transactions still differ.
        Harness.Exec("insert into tr1 (payee,date,amount,credit1,fitid) values(@p0,@p1,@p2,@p3,@p4)", payee, d, amount, credit, Guid.NewGuid().ToString())
    End Sub

    ''' <summary>Checks the grid rows whose Payee is one of the given ones.</summary>
    Private Shared Sub CheckRows(ByVal g As DataGridView, ByVal ParamArray payees() As String)
        ' Rows are matched on the exact Payee text, and column 0 is set on the assumption that it
        ' is the check box column the forms read.
        For Each r As DataGridViewRow In g.Rows
            If payees.Contains(r.Cells("Payee").Value.ToString()) Then r.Cells(0).Value = True
        Next
    End Sub

    Private Shared Function ReportRow(ByVal g As DataGridView, ByVal key As String) As DataGridViewRow
        ' The key is compared with the first column; Single also asserts that the report has
        ' exactly one row for that key.
        Return g.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells(0).Value.ToString() = key)
    End Function

    ''' <summary>
    ''' Three transactions are added but only Garage (paid 200) and Insurer (received 30) are linked
    ''' to Car, so the report should show Spent 200 and Credit 30, with Grocer's 15 left out.
    ''' </summary>
    Public Sub TestCapitalAssetsAddDeleteLinkAndReport()
        Dim f As calnevel.MDIParent1 = Harness.MainWindow()
        AddTransaction("Garage", #3/1/2014#, 200, 0)
        AddTransaction("Insurer", #3/2/2014#, 0, 30)
        AddTransaction("Grocer", #3/3/2014#, 15, 0)
        f.MyCapitalAssetsToolStripMenuItem.PerformClick()
        Dim a As calnevel.assets1 = Child(Of calnevel.assets1)(f)
        a.DataSet1.tblassets1.Addtblassets1Row("Car", "Family car", "Vehicle")
        a.DataSet1.tblassets1.Addtblassets1Row("Boat", "Old boat", "Vehicle")
        a.Button1.PerformClick()
        Harness.Check(Harness.Messages.Any(Function(m) m.Contains("Capital assets updated")), "update message")
        Harness.Same("2", Scalar("select count(*) from tblassets1"), "assets saved")
        ' Clicking column 4 of the Boat row must delete it from the database at once, with no
        ' Save, leaving only "Car" in the aggregate.
        Harness.ClickCell(a.DataGridView1, 4, a.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = "Boat").Index)
        Harness.Same("Car", Scalar("select string_agg(name1, ',') from tblassets1"), "Boat deleted")

        f.LinkTransactionsToolStripMenuItem.PerformClick()
        Dim l As calnevel.assetstr1 = Child(Of calnevel.assetstr1)(f)
        ' Car is the only asset left after Boat's deletion, so it is expected as the preselected
        ' asset.
        Harness.Same("Car", l.ComboBox1.SelectedItem, "asset chosen")
        CheckRows(l.DataGridView1, "Garage", "Insurer")
        l.Button1.PerformClick()
        ' The expected string is ordered by payee (Garage before Insurer), and each amount and
        ' credit is compared as text.
        Harness.Same("Car|Garage|200|0,Car|Insurer|0|30", Scalar("select string_agg(assetname1||'|'||payee||'|'||amount||'|'||credit1, ',' order by payee) from tblassetstr1"), "linked")

        f.AssetReportToolStripMenuItem.PerformClick()
        Dim rep As calnevel.capassetsr1 = Child(Of calnevel.capassetsr1)(f)
        Dim car As DataGridViewRow = ReportRow(rep.DataGridView1, "Car")
        Harness.Same(200D, CDec(car.Cells("Spent").Value), "spent")
        Harness.Same(30D, CDec(car.Cells("Credit").Value), "credit")
    End Sub

    ''' <summary>
    ''' Builder is linked first; on the second opening only Painter should be offered, and checking
    ''' both names matches only Painter, so Spent is 500 + 80 = 580, not the 1080 a second Builder
    ''' link would give.
    ''' </summary>
    Public Sub TestLinkedTransactionCountedOnceInAssetReport()
        Dim f As calnevel.MDIParent1 = Harness.MainWindow()
        Harness.Exec("insert into tblassets1 (name1,description,type1) values('House','Home','Property')")
        AddTransaction("Builder", #4/1/2014#, 500, 0)
        AddTransaction("Painter", #4/2/2014#, 80, 0)
        f.LinkTransactionsToolStripMenuItem.PerformClick()
        Dim l As calnevel.assetstr1 = Child(Of calnevel.assetstr1)(f)
        CheckRows(l.DataGridView1, "Builder")
        l.Button1.PerformClick()
        ' Linking again, with every offered transaction checked, adds only the one not linked yet.
        f.LinkTransactionsToolStripMenuItem.PerformClick()
        l = Child(Of calnevel.assetstr1)(f)
        Harness.Same(1, l.DataGridView1.Rows.Count, "only the unlinked transaction offered")
        CheckRows(l.DataGridView1, "Builder", "Painter")
        l.Button1.PerformClick()
        f.AssetReportToolStripMenuItem.PerformClick()
        Dim rep As calnevel.capassetsr1 = Child(Of calnevel.capassetsr1)(f)
        Harness.Same(580D, CDec(ReportRow(rep.DataGridView1, "House").Cells("Spent").Value), "each transaction counted once")
    End Sub

    ''' <summary>
    ''' Ann is saved, the help link must show a dialog, one buddy transaction (Movie 25) is typed
    ''' in, and Restaurant is imported from tr1 while Taxi is left unchecked; Movie is then deleted,
    ''' so Ann's balance is Restaurant's 100.
    ''' </summary>
    Public Sub TestBuddySplitFriendsAddImportAndReport()
        Dim f As calnevel.MDIParent1 = Harness.MainWindow()
        AddTransaction("Restaurant", #5/1/2014#, 100, 0)
        AddTransaction("Taxi", #5/2/2014#, 40, 0)
        f.MyFriendsToolStripMenuItem.PerformClick()
        Dim fr As calnevel.friendsall1 = Child(Of calnevel.friendsall1)(f)
        fr.DataSet1.friendsall1.Addfriendsall1Row("Ann", "ann@example.com")
        fr.Button1.PerformClick()
        Harness.Same("Ann", Scalar("select name from friendsall1"), "friend saved")
        ClickLink(fr.LinkLabel3)
        ' The harness timer records a modal dialog's title first, so a message starting with
        ' contexthelp1's Text shows that the help form was opened modally.
        Harness.Check(Harness.Messages.Any(Function(m) m.StartsWith(calnevel.My.MyProject.Forms.contexthelp1.Text)), "How do I? help shown")

        ClickLink(fr.LinkLabel1)
        Dim t As calnevel.friendstradd1 = Child(Of calnevel.friendstradd1)(f)
        ' The arguments are payee, date, amount, credit (0), description and a last column given
        ' Nothing.
        t.DataSet1.friendstr1.Addfriendstr1Row("Ann", #5/3/2014#, 25, 0, "Movie", Nothing)
        t.Button1.PerformClick()
        Harness.Check(Harness.Messages.Any(Function(m) m.Contains("Buddy transactions updated")), "update message")

        ClickLink(fr.LinkLabel2)
        Dim imp As calnevel.friendsimporttr1 = Child(Of calnevel.friendsimporttr1)(f)
        Harness.Same("Ann", imp.ComboBox1.SelectedItem, "friend chosen")
        CheckRows(imp.DataGridView1, "Restaurant")
        imp.Button1.PerformClick()
        ' Ordering by description puts Movie before Restaurant; the import copies Restaurant's
        ' payee, taken here as the description, and its amount of 100.
        Harness.Same("Ann|Movie|25,Ann|Restaurant|100", Scalar("select string_agg(payee||'|'||description||'|'||amount, ',' order by description) from friendstr1"), "added and imported")

        f.ViewTransactionsToolStripMenuItem.PerformClick()
        t = Child(Of calnevel.friendstradd1)(f)
        ' Column 6 of the Movie row is the delete cell; the count drops to the single imported
        ' Restaurant row.
        Harness.ClickCell(t.DataGridView1, 6, t.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(5).Value) = "Movie").Index)
        Harness.Same("1", Scalar("select count(*) from friendstr1"), "Movie deleted")

        f.BuddyReportToolStripMenuItem.PerformClick()
        Dim rep As calnevel.buddyr1 = Child(Of calnevel.buddyr1)(f)
        Harness.Same(100D, CDec(ReportRow(rep.DataGridView1, "Ann").Cells("Balance").Value), "Ann owes")
    End Sub

    ''' <summary>
    ''' Rows are inserted directly, and each friend's balance is expected as amount minus credit:
    ''' Ann 100 - 40 = 60, Bob 0 - 70 = -70, Cid 20 - nothing = 20, which means a null credit1 must
    ''' count as zero rather than make the balance null.
    ''' </summary>
    Public Sub TestBuddyReportTotalsPerFriend()
        Dim f As calnevel.MDIParent1 = Harness.MainWindow()
        Harness.Exec("insert into friendstr1 (payee,date,amount,credit1) values('Ann','2014-05-01',100,0)")
        Harness.Exec("insert into friendstr1 (payee,date,amount,credit1) values('Ann','2014-05-02',0,40)")
        Harness.Exec("insert into friendstr1 (payee,date,amount,credit1) values('Bob','2014-05-03',0,70)")
        ' A row added in the grid with no credit.
        Harness.Exec("insert into friendstr1 (payee,date,amount) values('Cid','2014-05-04',20)")
        f.BuddyReportToolStripMenuItem.PerformClick()
        Dim g As DataGridView = Child(Of calnevel.buddyr1)(f).DataGridView1
        Harness.Same(3, g.Rows.Count, "one row per friend")
        Harness.Same(60D, CDec(ReportRow(g, "Ann").Cells("Balance").Value), "Ann owes")
        Harness.Same(-70D, CDec(ReportRow(g, "Bob").Cells("Balance").Value), "owed to Bob")
        Harness.Same(20D, CDec(ReportRow(g, "Cid").Cells("Balance").Value), "Cid owes, no credit")
    End Sub

    ''' <summary>
    ''' Covers saving a typed member, the grid's data-error message for a bad date, and a delete
    ''' that must keep another member who was typed in but not yet saved.
    ''' </summary>
    Public Sub TestFamilyAddDeleteAndDataError()
        Dim f As calnevel.MDIParent1 = Harness.MainWindow()
        f.MyFamilyToolStripMenuItem.PerformClick()
        Dim fa As calnevel.familyall1 = Child(Of calnevel.familyall1)(f)
        Harness.TypeRow(fa.DataGridView1, "Maya", "Daughter", "06/15/2010")
        fa.Button1.PerformClick()
        Harness.Check(Harness.Messages.Any(Function(m) m.Contains("Family Members Added")), "update message")
        ' The date is typed as month/day/year ("06/15/2010") and must be stored as 2010-06-15;
        ' only one row may be saved.
        Harness.Same("Maya|Daughter|2010-06-15", Scalar("select string_agg(name||'|'||relationship||'|'||to_char(bdate1,'YYYY-MM-DD'), ',') from tblfam1"), "typed row saved alone")
        f.MyFamilyToolStripMenuItem.PerformClick()
        fa = Child(Of calnevel.familyall1)(f)
        Harness.Same("Maya", fa.DataGridView1.Rows(0).Cells(0).Value, "saved member shown")
        ' A date the grid cannot take shows the program's message.
        Harness.Messages.Clear()
        fa.DataGridView1.CurrentCell = fa.DataGridView1.Rows(0).Cells(2)
        fa.DataGridView1.BeginEdit(True)
        fa.DataGridView1.EditingControl.Text = "not a date"
        fa.DataGridView1.EndEdit()
        ' The bad text fails to commit in EndEdit, so CancelEdit drops it and takes the grid out
        ' of edit mode before the next row is typed.
        fa.DataGridView1.CancelEdit()
        Harness.Check(Harness.Messages.Any(Function(m) m.Contains("mm/dd/yyyy")), "data error message")
        ' A member typed and not yet saved stays when another one is deleted.
        Harness.TypeRow(fa.DataGridView1, "Ravi", "Son", "01/02/2012")
        ' Commits Ravi's last cell so that the new row exists in the data set before Maya, row 0,
        ' is deleted through column 4.
        fa.DataGridView1.EndEdit()
        Harness.ClickCell(fa.DataGridView1, 4, 0)
        Harness.Same("0", Scalar("select count(*) from tblfam1"), "member deleted")
        Harness.Same(0, fa.DataSet1.tblfam1.Select("name='Maya'").Length, "deleted member gone from the grid")
        ' Saving after the delete must still write Ravi, showing that the delete kept the pending
        ' new row.
        fa.Button1.PerformClick()
        Harness.Same("Ravi", Scalar("select string_agg(name, ',') from tblfam1"), "unsaved member kept")
    End Sub

    ''' <summary>
    ''' Each of the last three rows differs from the target in just one of name, relationship or
    ''' birth date, so only the first row may be deleted; the expected string is ordered by name,
    ''' relationship and date.
    ''' </summary>
    Public Sub TestDeletefam1MatchesNameRelationshipAndDate()
        Harness.Exec("insert into tblfam1 (name,relationship,bdate1) values('Ann','Daughter','2010-01-05')")
        Harness.Exec("insert into tblfam1 (name,relationship,bdate1) values('Ann','Sister','2010-01-05')")
        Harness.Exec("insert into tblfam1 (name,relationship,bdate1) values('Ann','Daughter','2011-01-05')")
        Harness.Exec("insert into tblfam1 (name,relationship,bdate1) values('Bea','Daughter','2010-01-05')")
        ' TransactionManager is created directly, with no form, so deletefam1 is checked on its
        ' own against the database.
        Dim tm As New calnevel.TransactionManager
        tm.deletefam1("Ann", "Daughter", #1/5/2010#)
        Harness.Same("Ann|Daughter|2011,Ann|Sister|2010,Bea|Daughter|2010", Scalar("select string_agg(name||'|'||relationship||'|'||extract(year from bdate1), ',' order by name, relationship, bdate1) from tblfam1"), "only the matching member deleted")
    End Sub
End Class
