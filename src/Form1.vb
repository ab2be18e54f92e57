Imports Ionic.Zip
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Public TickCount As Integer

    ''' <summary>
    ''' Each screen is closed before it is shown again, so only one copy sits under this parent.
    ''' Errors from Close are ignored.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        Try
            checkupdate1.Close()
        Catch ex As Exception

        End Try
        checkupdate1.MdiParent = Me
        checkupdate1.Show()
    End Sub

    Private Sub MyCapitalAssetsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyCapitalAssetsToolStripMenuItem.Click
        Try
            assets1.Close()
        Catch ex As Exception

        End Try
        assets1.MdiParent = Me
        assets1.Show()
    End Sub

    Private Sub LinkTransactionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkTransactionsToolStripMenuItem.Click
        Try
            assetstr1.Close()
        Catch ex As Exception

        End Try
        assetstr1.MdiParent = Me
        assetstr1.Show()

    End Sub

    Private Sub AssetReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AssetReportToolStripMenuItem.Click
        Try
            capassetsr1.Close()
        Catch ex As Exception

        End Try
        capassetsr1.MdiParent = Me
        capassetsr1.Show()
    End Sub

    Private Sub ExportForMobileEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportForMobileEditionToolStripMenuItem.Click
        Try
            backupsync1.Close()
        Catch ex As Exception

        End Try
        backupsync1.MdiParent = Me
        backupsync1.Show()
    End Sub

    Private Sub ImportForMobileEditionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportForMobileEditionToolStripMenuItem.Click
        Try
            backupsync2.Close()
        Catch ex As Exception

        End Try
        backupsync2.MdiParent = Me
        backupsync2.Show()


    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Try
            sample1.Close()
        Catch ex As Exception

        End Try
        sample1.MdiParent = Me
        sample1.Show()
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Try
            sample2.Close()
        Catch ex As Exception

        End Try
        sample2.MdiParent = Me
        sample2.Show()
    End Sub

    Private Sub BuddyReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuddyReportToolStripMenuItem.Click
        Try
            buddyr1.Close()
        Catch ex As Exception

        End Try
        buddyr1.MdiParent = Me
        buddyr1.Show()

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The splash screen closes on the fifth tick. The timer is stopped, so TickCount does not
        ' grow any further.
        TickCount = TickCount + 1
        If TickCount = 5 Then
            Timer1.Stop()
            splash1.Close()
        End If
    End Sub

    Private Sub HelpMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpMenu.Click

    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click


    End Sub


    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click

    End Sub

    Private Sub NetPresentGainOrLossAnalysisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetPresentGainOrLossAnalysisToolStripMenuItem.Click
        Try
            sharesnetgla1.Close()
        Catch ex As Exception

        End Try
        sharesnetgla1.MdiParent = Me
        sharesnetgla1.Show()
    End Sub

    Private Sub JustMimicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JustMimicToolStripMenuItem.Click
        Dim f3 As New contexthelp1
        Dim he1 As New helpall1
        ' The help text is shown in a modal dialog, which blocks the main window until it is
        ' closed.
        f3.RichTextBox1.Text = he1.getjustmimic1()
        f3.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click

    End Sub

    Private Sub SearchByCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchByCodeToolStripMenuItem.Click
        Try
            stockr1.Close()
        Catch ex As Exception

        End Try
        stockr1.MdiParent = Me
        stockr1.Show()
    End Sub

    Private Sub SearchByNameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchByNameToolStripMenuItem.Click
        Try
            stockr2.Close()
        Catch ex As Exception

        End Try
        stockr2.MdiParent = Me
        stockr2.Show()
    End Sub


    Private Sub UnzipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnzipToolStripMenuItem.Click

        Try
            zip1.Close()
        Catch ex As Exception

        End Try
        zip1.MdiParent = Me
        zip1.Show()
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click

    End Sub
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            shares1.Close()
        Catch ex As Exception

        End Try
        shares1.MdiParent = Me
        shares1.Show()
    End Sub
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            sharesall1.Close()
        Catch ex As Exception

        End Try
        sharesall1.MdiParent = Me
        sharesall1.Show()
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            seci1.Close()
        Catch ex As Exception

        End Try
        seci1.MdiParent = Me
        seci1.Show()
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            bsenseimport1.Close()
        Catch ex As Exception

        End Try
        bsenseimport1.MdiParent = Me
        bsenseimport1.Show()
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            pv12.Close()
        Catch ex As Exception

        End Try
        pv12.MdiParent = Me
        pv12.Show()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            pv1.Close()
        Catch ex As Exception

        End Try
        pv1.MdiParent = Me
        pv1.Show()
    End Sub
    Private Sub WebImportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim st22 As String
        st22 = "WebImport uses a standard web browser to login to your bank and 'read' transactions from the web page."
        st22 = st22 + vbNewLine + "Your username and password never leaves your computer, so it is extremely secure (as secure as using netbanking otherwise)"
        st22 = st22 + vbNewLine + "WebImport is not available in lite or trial version."
        MsgBox(st22, MsgBoxStyle.Information, "Information")

    End Sub
End Class
Public Class moneyimport1
    ''' <summary>
    ''' This adds balance to the stored balance only when the stored date is earlier than date1, and
    ''' moves the stored date forward. For example, 1000 stored on 1/1 plus 200 dated 1/2 gives 1200
    ''' dated 1/2. When the date is the same or earlier, nothing changes.
    ''' </summary>
    Public Sub updatebalance1(ByVal balance As Double, ByVal date1 As String, ByVal accounts1 As String)
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlCeCommand
            sc1.Connection = c1
            Dim cnt As Integer = 0
            sc1.CommandText = "Select balance,date1 from tbalances1 where name1=@name1"
            sc1.Parameters.AddWithValue("@name1", If(accounts1, ""))
            Dim r1 As SqlCeDataReader
            r1 = sc1.ExecuteReader
            While r1.Read
                If Convert.ToDateTime(r1.GetValue(1)) < Convert.ToDateTime(date1) Then
                    Dim balance1 As Double = Convert.ToDouble(r1.GetValue(0)) + balance

                    Dim sql1 As String
                    sql1 = "Update tbalances1 set balance=@p0, date1=@p1 where name1=@p2"
                    insertdata112(sql1, CStr(balance1), CStr(Convert.ToDateTime(date1)), accounts1)

                End If
            End While
            r1.Close()
            c1.Close()
        End Using
    End Sub


    ''' <summary>
    ''' This tries to add the account as a new row. Any insert failure is treated as an existing
    ''' account, and the balance is added through updatebalance1 instead.
    ''' </summary>
    Public Sub checkaccounts1(ByVal accounts1 As String, ByVal balance As Double, ByVal type1 As String, ByVal date1 As String)
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlCeCommand
            sc1.Connection = c1
            Dim cnt As Integer = 0
            sc1.CommandText = "Insert into tbalances1(name1,type1,balance,date1) values(@name1,@type1,@balance,@date1)"
            sc1.Parameters.AddWithValue("@name1", If(accounts1, ""))
            sc1.Parameters.AddWithValue("@type1", If(type1, ""))
            sc1.Parameters.AddWithValue("@balance", CStr(balance))
            sc1.Parameters.AddWithValue("@date1", CStr(Convert.ToDateTime(date1)))
            Try
                sc1.ExecuteNonQuery()
            Catch ex As Exception
                updatebalance1(balance, date1, accounts1)
            End Try
            c1.Close()
        End Using
    End Sub


    ''' <summary>
    ''' New categories get a budget of '1200'. Insert failures are ignored so that repeated L lines
    ''' do not stop the import.
    ''' </summary>
    Public Sub checkcategory1(ByVal category1 As String)
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlCeCommand
            sc1.Connection = c1
            Dim cnt As Integer = 0
            sc1.CommandText = "Select max(id) from tr1"
            ' Only this second CommandText is executed.
            sc1.CommandText = "Insert into category1(category,budget) values(@category,'1200')"
            sc1.Parameters.AddWithValue("@category", If(category1, ""))
            Try
                sc1.ExecuteNonQuery()
            Catch ex As Exception

            End Try
            c1.Close()

        End Using
    End Sub
    ''' <summary>
    ''' This returns the highest tr1 id, or 0 when there is none or it cannot be converted.
    ''' </summary>
    Public Function getidcnt1() As Integer
        Dim sc1 As SqlCeCommand
        Dim sdr1 As SqlCeDataReader
        Dim c1 As New SqlCeConnection
        c1.ConnectionString = My.Settings.Test11ConnectionString
        c1.Open()
        sc1 = New SqlCeCommand
        sc1.Connection = c1
        Dim cnt As Integer = 0
        sc1.CommandText = "Select max(id) from tr1"
        sdr1 = sc1.ExecuteReader
        While sdr1.Read
            Try
                cnt = Convert.ToInt32(sdr1.GetValue(0))
            Catch ex As Exception

            End Try

        End While
        sdr1.Close()
        c1.Close()
        Return cnt
    End Function
    ''' <summary>
    ''' The file is read line by line. The first character of each line selects the field, and each
    ''' record is written as it ends.
    ''' </summary>
    Public Sub readfile1(ByVal str1 As String, ByVal bank1 As String, ByVal accounts1 As String)
        Dim accountname1 As String
        Dim emailaddress As String = ""
        Dim category1 As String
        Dim billpayee As String = ""
        Dim balance As Double = 0
        Dim type1 As String
        Dim number1 As String
        Dim date1 As String
        Dim bb1 As Boolean = False

        Dim sr As StreamReader = My.Computer.FileSystem.OpenTextFileReader(str1)
        ' When tr1 is empty, max(id) is null, the conversion fails and getidcnt1 returns 0, so the
        ' first fitid is 1.
        Dim cnt As Integer = getidcnt1() + 1
        While sr.Peek <> -1
            Dim str2 As String = sr.ReadLine()

            If str2.StartsWith("C") Then
                emailaddress = str2.Replace("C", "")
            End If
            ' The text after "!Type:" becomes the account type, which is only used when an opening
            ' balance creates an account.
            If str2.StartsWith("!") Then
                type1 = str2.Replace("!Type:", "")
            End If
            If str2.StartsWith("N") Then
                number1 = str2.Replace("N", "")
            End If
            ' Every L line tries to add its category, so the same category is offered many times.
            If str2.StartsWith("L") Then
                category1 = str2.Replace("L", "")
                checkcategory1(category1)
            End If

            If str2.StartsWith("T") Then
                balance = Convert.ToDouble(str2.Replace("T", ""))
            End If
            If str2.StartsWith("P") Then
                ' P and M text are joined with no separator, and apostrophes are removed. For
                ' example, "PShop" then "MRent" gives "ShopRent".
                billpayee += Mid(str2, 2)
                If billpayee.Contains("'") Then
                    billpayee = billpayee.Replace("'", "")
                End If
            End If
            If str2.StartsWith("M") Then
                billpayee += Mid(str2, 2)
                If billpayee.Contains("'") Then
                    billpayee = billpayee.Replace("'", "")
                End If
            End If
            If str2.StartsWith("D") Then
                ' Apostrophes in the date become slashes, so "D1/5'14" turns into "1/5/14" before
                ' conversion.
                date1 = str2.Replace("D", "").Replace("'", "/")
            End If
            ' A "^" line ends one record, and the fields gathered since the last "^" are used
            ' here. Fields that a record does not set keep their values from earlier records.
            If str2.StartsWith("^") Then
                If bank1 = "India" Then
                End If
                ' An "Opening Balance" record creates or updates the account, and sets
                ' accountname1 for every later transaction. An "L" line must come before this
                ' record, because category1 is read here without a null check.
                If billpayee = "Opening Balance" Then
                    checkaccounts1(category1.Replace("[", "").Replace("]", ""), balance, type1, date1)
                    accountname1 = category1.Replace("[", "").Replace("]", "")
                    billpayee = ""
                Else
                    Dim deletestring As String
                    Dim sqlstring As String
                    Dim deletevalues() As String
                    Dim sqlvalues() As String
                    ' A positive amount is stored in credit1 with amount '0'. Otherwise the sign
                    ' is flipped and it goes in amount with credit1 '0'. For example, T-250.00
                    ' stores amount 250, and T300 stores credit1 300.
                    If balance > 0 Then
                        deletestring = "delete from tr1 where payee=@p0 and date=@p1 and amount='0' and credit1=@p2"
                        deletevalues = New String() {billpayee, date1, CStr(balance)}
                        sqlstring = "insert into tr1 (payee,date,amount,credit1,accounts1,fitid,category) values(@p0,@p1,'0',@p2,@p3,@p4,@p5)"
                        sqlvalues = New String() {billpayee, CStr(Convert.ToDateTime(date1)), CStr(balance), accountname1, cnt.ToString, category1}
                    Else
                        balance = -balance
                        deletestring = "delete from tr1 where payee=@p0 and date=@p1 and amount=@p2 and credit1='0'"
                        deletevalues = New String() {billpayee, date1, CStr(balance)}
                        sqlstring = "insert into tr1 (payee,date,amount,credit1,accounts1,fitid,category) values(@p0,@p1,@p2,'0',@p3,@p4,@p5)"
                        sqlvalues = New String() {billpayee, CStr(Convert.ToDateTime(date1)), CStr(balance), accountname1, cnt.ToString, category1}
                    End If
                    ' Any row with the same payee, date and value is deleted before the insert. A
                    ' failing delete is ignored and the insert still runs.
                    Try
                        insertdata112(deletestring, deletevalues)
                    Catch ex As Exception

                    End Try
                    Try
                    Catch ex As Exception

                    End Try
                    ' This insert is not wrapped in a Try, so a failure here ends the whole
                    ' import.
                    insertdata112(sqlstring, sqlvalues)
                    ' Each inserted transaction takes the next fitid, counted up from the highest
                    ' id read once at the start.
                    cnt += 1
                    ' P and M lines append to billpayee, so it must be cleared after every record.
                    billpayee = ""
                End If
            End If
            If bb1 Then
            End If
        End While
        ' The reader is closed only when the loop finishes without an exception.
        sr.Close()
    End Sub
    ''' <summary>
    ''' This runs the given SQL text as it is, with no parameters.
    ''' </summary>
    Public Sub insertdata111(ByVal str1 As String)
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim s3 As New SqlCeCommand
            s3.Connection = c1
            s3.CommandText = str1
            s3.ExecuteNonQuery()
            c1.Close()
        End Using
    End Sub

    Private Sub insertdata112(ByVal str1 As String, ByVal ParamArray values() As String)
        Using c1 As New SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim s3 As New SqlCeCommand
            s3.Connection = c1
            s3.CommandText = str1
            ' Every value is sent as a string, so numbers and dates reach the database in their
            ' current-culture text form.
            For i As Integer = 0 To values.Length - 1
                s3.Parameters.AddWithValue("@p" & i, If(values(i), ""))
            Next
            s3.ExecuteNonQuery()
            c1.Close()
        End Using
    End Sub


End Class
