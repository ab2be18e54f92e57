''' <summary>
''' Check Updates and Import Online Transactions through the vendor stand-in, which the
''' program reaches through http_proxy as it does when started by start.sh.
''' </summary>
Public Class OnlineTests
    ''' <summary>
    ''' These fields are shared across tests, so the server process and its data folder are set up
    ''' once per run.
    ''' </summary>
    Private Shared vendorDir As String
    Private Shared vendor As Process

    Private Shared Sub StartVendor()
        ' Later callers return here and reuse the running server and the proxy setting.
        If vendor IsNot Nothing Then Return
        ' The process id in the folder name keeps test runs that happen at the same time from
        ' sharing a folder.
        vendorDir = IO.Path.Combine(IO.Path.GetTempPath(), "vendor-test-" & Process.GetCurrentProcess().Id)
        IO.Directory.CreateDirectory(IO.Path.Combine(vendorDir, "users", "asha"))
        ' The import test expects the password written here to be accepted and any other password
        ' to be refused.
        IO.File.WriteAllText(IO.Path.Combine(vendorDir, "users", "asha", "password.txt"), "pw1")
        Dim port As Integer = 18089
        ' The server runs under mono with its port and data folder as arguments. UseShellExecute
        ' False starts it directly rather than through the shell.
        vendor = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "vendor.exe") & """ " & port & " """ & vendorDir & """") With {.UseShellExecute = False})
        ' The server is killed when the test process exits, so it does not outlive the run.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() vendor.Kill()
        ' The loop polls the port up to 50 times at 100 ms, about five seconds, until a connection
        ' succeeds. If none does, the loop ends and the proxy is set anyway.
        For i As Integer = 1 To 50
            Try
                Using c As New Net.Sockets.TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch
                Threading.Thread.Sleep(100)
            End Try
        Next
        ' Setting http_proxy sends the program's web requests to the local server.
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port & "/")
    End Sub

    Public Sub TestCheckUpdatesAnswersFromTheServedVersion()
        StartVendor()
        Dim f As calnevel.checkupdate1 = calnevel.My.MyProject.Forms.checkupdate1
        f.Show()
        ' Each version text is served in turn before one click: 0.1 must report an update, 0.09
        ' must report none, and a non-number must give an error.
        For Each v In {"0.1", "0.09", "new"}
            IO.File.WriteAllText(IO.Path.Combine(vendorDir, "version1.txt"), v)
            f.Button1.PerformClick()
        Next
        ' Exactly three messages means each click gave exactly one, which needs the message list
        ' to hold only this test's messages.
        Harness.Same(3, Harness.Messages.Count, "three answers")
        Harness.Check(Harness.Messages(0).Contains("Updates available"), "0.1: " & Harness.Messages(0))
        Harness.Check(Harness.Messages(1).Contains("No update is available"), "0.09: " & Harness.Messages(1))
        Harness.Check(Harness.Messages(2).Contains("Error."), "not a number: " & Harness.Messages(2))
    End Sub

    Public Sub TestImportOnlineTransactionsBringsTheUsersFile()
        StartVendor()
        ' Two records in the QIF line format, each ended by ^. The second record splits its text
        ' across L and M lines, which the later check expects to join into the payee Salary.
        IO.File.WriteAllText(IO.Path.Combine(vendorDir, "users", "asha", "transactions.txt"),
            "D1/5/2014" & vbLf & "A25.5" & vbLf & "C0" & vbLf & "MCoffee" & vbLf & "^" & vbLf &
            "D1/6/2014" & vbLf & "A0" & vbLf & "C100" & vbLf & "LSal" & vbLf & "Mary" & vbLf & "^" & vbLf)
        Dim q As New calnevel.qifall1
        ' The account must exist before the import, because both rows are expected under it.
        q.checkaccounts1("Savings", 0, "Bank", "1/1/2014")
        Dim f As calnevel.transimport = calnevel.My.MyProject.Forms.transimport
        ' The import form gets the main form as its MDI parent, and a good import is expected to
        ' leave the transactions screen visible.
        calnevel.My.MyProject.Forms.MDIParent1.Show()
        f.MdiParent = calnevel.My.MyProject.Forms.MDIParent1
        f.Show()
        f.TextBox2.Text = IO.Path.Combine(vendorDir, "download.txt")
        f.TextBox3.Text = "asha"
        f.TextBox4.Text = "wrong"
        ' A wrong password must fail the download and leave tr1 empty.
        f.Button5.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("File download error"), "wrong password refused")
        Harness.Same(0, Rows("select count(*) from tr1"), "nothing imported")
        f.TextBox4.Text = "pw1"
        f.Button5.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("imported successfully"), "imported: " & Harness.Messages.Last())
        Harness.Same(2, Rows("select count(*) from tr1 where accounts1='Savings'"), "both transactions for the account")
        Harness.Same(1, Rows("select count(*) from tr1 where payee='Salary' and credit1=100 and amount=0"), "credit with payee from L and M")
        Harness.Check(calnevel.My.MyProject.Forms.transall1.Visible, "transactions shown")
        ' An empty location must be refused with its own message before any download.
        f.TextBox2.Text = ""
        f.Button5.PerformClick()
        Harness.Check(Harness.Messages.Last().Contains("Please select location."), "empty location")
    End Sub

    Public Sub TestReadfileReplacesDuplicatesAndCountsFitidsOn()
        ' readfile1: C, N, A, L/M and D lines; the same payee, date and values are deleted before
        ' the insert; fitids count on from the highest id.
        Dim path As String = IO.Path.GetTempFileName()
        ' The two records differ only by the first one's N line, so the second has the same payee,
        ' date and values and replaces the first.
        IO.File.WriteAllText(path, "D1/5/2014" & vbLf & "A10" & vbLf & "C0" & vbLf & "N77" & vbLf & "MShop" & vbLf & "^" & vbLf &
            "D1/5/2014" & vbLf & "A10" & vbLf & "C0" & vbLf & "MShop" & vbLf & "^" & vbLf)
        Dim r As New calnevel.transimportc1
        r.readfile1(path, "Cash")
        Harness.Same(1, Rows("select count(*) from tr1"), "duplicate replaced")
        ' Fitids are given in order as 1 and 2, and the surviving row holds 2.
        Harness.Same(2, Rows("select cast(fitid as integer) from tr1"), "second fitid")
        r.readfile1(path, "Cash")
        Harness.Same(1, Rows("select count(*) from tr1 where payee='Shop' and amount=10 and credit1=0"), "still one")
        ' Reading the file again replaces the row again, and the new fitids 3 and 4 continue from
        ' the highest stored id, 2.
        Harness.Same(4, Rows("select max(cast(fitid as integer)) from tr1"), "fitid counts on from the highest id")
    End Sub

    ''' <summary>
    ''' Runs a scalar query on the working database and returns the result as an Integer, for counts
    ''' and single values.
    ''' </summary>
    Friend Shared Function Rows(ByVal sql As String) As Integer
        Using c1 As New SqlCeConnection(calnevel.My.MySettings.Default.Test11ConnectionString)
            c1.Open()
            Return Convert.ToInt32(New SqlCeCommand(sql, c1).ExecuteScalar())
        End Using
    End Function
End Class
