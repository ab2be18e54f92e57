' Stand-in for the vendor's web servers: one small HTTP server on
' 127.0.0.1 that answers for both host names the program uses,
'   http://www.updates-vendor.example/version1.txt             (Help > Check Updates, src/checkupdate1.vb)
'   http://www.sync-host.example/transactions_new/csv12.aspx?userid=USER&password=PASS
'                                                               (Import Online Transactions, src/transimport.vb)
' The program reaches it through the standard http_proxy environment setting (Mono's WebClient honours
' it), so requests arrive in proxy form, "GET http://www.updates-vendor.example/version1.txt HTTP/1.1".
'
' Run:   mono vendor.exe [PORT] [DATAFOLDER]      (defaults: 8089 and ./vendor-data)
'        then start the program with  http_proxy=http://127.0.0.1:PORT/
'
' Data folder layout:
'   DATAFOLDER/version1.txt                     the version text, served as is. checkupdate1 parses it
'                                               with Convert.ToDouble: "0.1" reports "Updates available",
'                                               "0.09" or less "No update is available".
'   DATAFOLDER/users/USER/password.txt          that user's password (one line; trailing line breaks
'                                               and spaces are ignored)
'   DATAFOLDER/users/USER/transactions.txt      that user's transactions file, served as is
' csv12.aspx answers 200 with transactions.txt when the password matches, and 401 when it does not,
' when the user is unknown or has no transactions file, or when userid/password is missing.
' Any other host or path answers 404.
'
' transactions.txt format (what src/transimportc1.vb readfile1 reads; transimport saves the download
' under a .csv name but it is not CSV): QIF-like lines, one field per line, the first letter naming it:
'   D<date>     transaction date, read by Convert.ToDateTime in the current culture (e.g. D1/5/2014);
'               every letter "D" on the line is removed, so write dates with digits only
'   A<number>   amount paid out (tr1.amount), Convert.ToDouble; every "A" on the line is removed
'   C<number>   amount received (tr1.credit1), Convert.ToDouble; every "C" on the line is removed
'   L<text>     } text, L and M lines of one record are joined and become the payee (tr1.payee);
'   M<text>     } apostrophes are dropped
'   N<text>     read but not stored
'   ^           ends the record, which is then stored (an earlier equal payee/date/amount/credit row
'               is deleted first)
' A and C are not reset between records, so give both in every record (A0 or C0 for the unused one).
' Example record:   D1/5/2014  /  A25.50  /  C0  /  MCoffee shop  /  ^   (one per line)

Module VendorServer
    Private dataDir As String

    Sub Main(ByVal args As String())
        Dim port As Integer = 8089
        If args.Length > 0 Then port = Integer.Parse(args(0))
        dataDir = Path.GetFullPath(If(args.Length > 1, args(1), "vendor-data"))
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        Try
            listener.Start()
        Catch ex As SocketException
            Console.Error.WriteLine("vendor: cannot listen on 127.0.0.1:" & port & ": " & ex.Message)
            Environment.Exit(1)
        End Try
        Console.WriteLine("vendor: listening on 127.0.0.1:" & port & ", data folder " & dataDir)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            ThreadPool.QueueUserWorkItem(AddressOf Handle, client)
        Loop
    End Sub

    Private Sub Handle(ByVal state As Object)
        Dim client As TcpClient = CType(state, TcpClient)
        Try
            client.ReceiveTimeout = 10000
            client.SendTimeout = 10000
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.GetEncoding("iso-8859-1"))
            Dim requestLine As String = reader.ReadLine()
            If requestLine Is Nothing Then Exit Sub
            Dim line As String = reader.ReadLine()
            While line IsNot Nothing AndAlso line <> ""
                line = reader.ReadLine()
            End While
            Dim status As Integer = 400, body As Byte() = Nothing
            Dim parts As String() = requestLine.Split(" "c)
            Dim uri As Uri = Nothing
            If parts.Length >= 3 AndAlso Uri.TryCreate(parts(1), UriKind.Absolute, uri) Then Answer(uri, status, body)
            Respond(stream, status, body)
            Console.WriteLine("vendor: " & Text.RegularExpressions.Regex.Replace(requestLine, "(password=)[^& ]*", "$1***") & " -> " & status)
        Catch ex As Exception
            Console.Error.WriteLine("vendor: " & ex.Message)
        Finally
            client.Close()
        End Try
    End Sub

    ' Works out the answer for one request: status 200 with the body, or an error status.
    Private Sub Answer(ByVal uri As Uri, ByRef status As Integer, ByRef body As Byte())
        status = 404 : body = Nothing
        Dim host As String = uri.Host.ToLowerInvariant()
        Dim path As String = uri.AbsolutePath
        If host = "www.updates-vendor.example" AndAlso path = "/version1.txt" Then
            Dim f As String = IO.Path.Combine(dataDir, "version1.txt")
            If File.Exists(f) Then status = 200 : body = File.ReadAllBytes(f)
        ElseIf host = "www.sync-host.example" AndAlso path.Equals("/transactions_new/csv12.aspx", StringComparison.OrdinalIgnoreCase) Then
            status = 401
            Dim q As Dictionary(Of String, String) = ParseQuery(uri.Query)
            If Not q.ContainsKey("userid") OrElse Not q.ContainsKey("password") Then Exit Sub
            Dim user As String = q("userid")
            If user = "" OrElse user.StartsWith(".") OrElse user.IndexOfAny("/\:".ToCharArray()) >= 0 OrElse
               user.IndexOfAny(IO.Path.GetInvalidFileNameChars()) >= 0 Then Exit Sub
            Dim userDir As String = IO.Path.Combine(IO.Path.Combine(dataDir, "users"), user)
            Dim pwFile As String = IO.Path.Combine(userDir, "password.txt")
            Dim trFile As String = IO.Path.Combine(userDir, "transactions.txt")
            If Not File.Exists(pwFile) OrElse Not File.Exists(trFile) Then Exit Sub
            If File.ReadAllText(pwFile).TrimEnd(ControlChars.Cr, ControlChars.Lf, " "c) <> q("password") Then Exit Sub
            status = 200 : body = File.ReadAllBytes(trFile)
        End If
    End Sub

    Private Function ParseQuery(ByVal query As String) As Dictionary(Of String, String)
        Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each pair As String In query.TrimStart("?"c).Split("&"c)
            If pair = "" Then Continue For
            Dim i As Integer = pair.IndexOf("="c)
            Dim k As String = If(i < 0, pair, pair.Substring(0, i))
            Dim v As String = If(i < 0, "", pair.Substring(i + 1))
            d(Uri.UnescapeDataString(k.Replace("+", " "))) = Uri.UnescapeDataString(v.Replace("+", " "))
        Next
        Return d
    End Function

    Private Sub Respond(ByVal stream As Stream, ByVal status As Integer, ByVal body As Byte())
        Dim reason As String
        Select Case status
            Case 200 : reason = "OK"
            Case 400 : reason = "Bad Request"
            Case 401 : reason = "Unauthorized"
            Case Else : reason = "Not Found"
        End Select
        If body Is Nothing Then body = Encoding.ASCII.GetBytes(status & " " & reason & vbCrLf)
        Dim head As String = "HTTP/1.1 " & status & " " & reason & vbCrLf &
            "Content-Type: " & If(status = 200, "application/octet-stream", "text/plain") & vbCrLf &
            "Content-Length: " & body.Length & vbCrLf &
            "Connection: close" & vbCrLf & "Proxy-Connection: close" & vbCrLf & vbCrLf
        Dim h As Byte() = Encoding.ASCII.GetBytes(head)
        stream.Write(h, 0, h.Length)
        stream.Write(body, 0, body.Length)
        stream.Flush()
    End Sub
End Module
