Imports System.Data.SqlServerCe
Imports System.IO
Public Class transimportc1
#Region "Public Function getid1() As Integer"
    ''' <summary>
    ''' Looks up the tblmk1 id whose serial1 equals My.Settings.keys1, with Nothing sent as "". It
    ''' returns 0 when no row matches, and the last row read when several match.
    ''' </summary>
    Public Function getid1() As Integer
        Dim id1 As Integer = 0
        Using ocn1 As New SqlCeConnection
            ocn1.ConnectionString = My.Settings.Test11ConnectionString
            ocn1.Open()
            Dim ocm1 As New SqlCeCommand
            ocm1.Connection = ocn1
            ocm1.CommandText = "Select id from tblmk1 where serial1=@serial1"
            ocm1.Parameters.AddWithValue("@serial1", If(My.Settings.keys1, ""))
            Dim odr1 As SqlCeDataReader = ocm1.ExecuteReader
            While odr1.Read
                id1 = Convert.ToInt32(odr1.GetValue(0))
            End While
            odr1.Close()
            ocn1.Close()

        End Using
        Return id1
    End Function
#End Region
#Region "readfile1"
    ''' <summary>
    ''' Parses line-tagged records: the first character of each line names the field, and a "^" line
    ''' ends a record. C holds the credit value, A the amount, D the date text, and L and M the
    ''' payee text. Fields other than the L/M text are not reset after "^", so a record missing a C
    ''' line reuses the previous record's credit.
    ''' </summary>
    Public Sub readfile1(ByVal str1 As String, ByVal accounts1 As String)
        Dim openf1 As Boolean = False
        Dim dat1 As Double
        Dim credit1 As Double
        Dim payee1 As String
        Dim memo1 As String
        Dim fitid1 As Integer
        Dim sr1 As StreamReader
        sr1 = My.Computer.FileSystem.OpenTextFileReader(str1)
        Try
        Dim obc3 As New TransactionManager
        Dim sqlf1 As String = ""
        Dim memo11 As String = ""
        dat1 = 0

        Dim obq1 As New qifall1
        ' Ids start one past qifall1.getidcnt1 and rise by one per record, so the records of one
        ' file get consecutive fitid values.
        fitid1 = obq1.getidcnt1 + 1
        While (sr1.Peek() <> -1)
            Dim strx1 As String = CStr(sr1.ReadLine())
            If strx1.StartsWith("C") Then
                credit1 = Convert.ToDouble(strx1.Replace("C", ""))
            End If
            If strx1.StartsWith("N") Then
                payee1 = strx1.Replace("N", "")
            End If
            If strx1.StartsWith("A") Then
                dat1 = Convert.ToDouble(strx1.Replace("A", ""))
            End If
            If strx1.StartsWith("L") Then
                ' L and M lines are appended with the tag character dropped and apostrophes
                ' removed. For example, "MJoe's" followed by "L Cafe" gives "Joes Cafe". This text
                ' is what goes into the payee column.
                memo11 = memo11 & Mid(strx1, 2)
                If memo11.Contains("'") Then
                    memo11 = memo11.Replace("'", "")
                End If
            End If
            If strx1.StartsWith("M") Then
                memo11 = memo11 & Mid(strx1, 2)
                If memo11.Contains("'") Then
                    memo11 = memo11.Replace("'", "")
                End If
            End If
            If strx1.StartsWith("D") Then
                memo1 = strx1.Replace("D", "")
            End If
            If strx1.StartsWith("^") Then
                ' Deleting before inserting means re-importing the same file replaces matching
                ' rows instead of duplicating them. The match ignores the account, so an identical
                ' row under another account is also removed.
                Dim sqlr1 As String = "delete from tr1 where payee=@p0 and date=@p1 and amount=@p2 and credit1=@p3"
                Dim sqlf11 As String = "insert into tr1 (payee,date,amount,credit1,accounts1,fitid) values(@p0,@p1,@p2,@p3,@p4,@p5)"
                Try
                    executetr1(sqlr1, memo11, CStr(Convert.ToDateTime(memo1)), CStr(dat1), CStr(credit1))
                Catch ex As Exception

                End Try
                ' Delete errors are swallowed, but insert errors are not. A date that
                ' Convert.ToDateTime cannot parse aborts the rest of the file, and Finally still
                ' closes the reader.
                executetr1(sqlf11, memo11, CStr(Convert.ToDateTime(memo1)), CStr(dat1), CStr(credit1), accounts1, fitid1.ToString)
                fitid1 = fitid1 + 1
                memo11 = ""
            End If
            If openf1 = True Then


            End If
        End While
        Finally
        sr1.Close()
        End Try
    End Sub

    Private Sub executetr1(ByVal sql1 As String, ByVal ParamArray values1 As String())
        Using ocn1 As New SqlCeConnection
            ocn1.ConnectionString = My.Settings.Test11ConnectionString
            ocn1.Open()
            Using ocm1 As New SqlCeCommand(sql1, ocn1)
                For i1 As Integer = 0 To values1.Length - 1
                    ocm1.Parameters.AddWithValue("@p" & i1.ToString, If(values1(i1), ""))
                Next
                ocm1.ExecuteNonQuery()
            End Using
        End Using
    End Sub
#End Region
#Region "Public Sub importall2(ByVal strf1 As String)"
    ''' <summary>
    ''' Shows the file's whole text in a message box with every line break removed. Nothing is
    ''' written to the database.
    ''' </summary>
    Public Sub importall21(ByVal strf1 As String, ByVal accounts1 As String)
        Dim sr2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(strf1)
        Dim str2 As String = My.Computer.FileSystem.ReadAllText(strf1)
        str2 = str2.Replace(vbLf, "")
        str2 = str2.Replace(vbCr, "")
        MsgBox(RTrim(str2))
        sr2.Close()

    End Sub
    ''' <summary>
    ''' Reads comma-separated lines in the order payee, amount, credit, date. "$", parentheses and
    ''' quotes are removed before splitting, so "$(12.50)" becomes "12.50" and a quoted comma still
    ''' splits the field. A line with too few columns or a bad number or date is skipped silently.
    ''' The fitid is taken afresh from getidcnt1 for each line.
    ''' </summary>
    Public Sub importall2(ByVal strf1 As String, ByVal accounts1 As String)
        Dim sr2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(strf1)
        While (sr2.Peek() <> -1)
            Dim st1 As String = sr2.ReadLine()
            st1 = st1.Replace("$", "")
            st1 = st1.Replace("(", "")
            st1 = st1.Replace(")", "")
            st1 = st1.Replace("'", "")
            st1 = st1.Replace(ControlChars.Quote, "")
            Dim words1 As String = st1
            Dim separator1 As Char() = New Char(0) {","c}
            Dim words As String() = words1.Split(separator1)
            Dim str1 As String = "Insert into tr1(payee,date,amount,credit1,accounts1,fitid) values(@p0,@p1,@p2,@p3,@p4,@p5)"
            Dim obj5 As New qifall1
            Dim fitid1 As Double = obj5.getidcnt1 + 1
            Try
                executetr1(str1, words(0), CStr(Convert.ToDateTime(words(3))), CStr(Convert.ToDouble(words(1))), CStr(Convert.ToDouble(words(2))), accounts1, CStr(fitid1))
            Catch ex As Exception

            End Try
        End While
        sr2.Close()
    End Sub
#End Region
#Region "Public Sub importall1()"
    ''' <summary>
    ''' Copies the temptrans1 rows for this installation's sid (from getid1) into tr1 under the
    ''' given account. Because each insert opens a second connection while the reader is still open,
    ''' any failing row stops the remaining rows.
    ''' </summary>
    Public Sub importall1(ByVal accounts1 As String)
        Dim id1 As Integer = getid1()
        Using ocn1 As New SqlCeConnection
            ocn1.ConnectionString = My.Settings.Test11ConnectionString
            ocn1.Open()
            Dim ocm1 As New SqlCeCommand
            ocm1.Connection = ocn1
            ocm1.CommandText = "Select payee,amount,credit1,date1 from temptrans1 where sid=" & id1

            Dim odr1 As SqlCeDataReader = ocm1.ExecuteReader
            While odr1.Read
                Dim obiq1 As New qifall1
                Dim fitid1 As Double = obiq1.getidcnt1 + 1
                Dim sq1 As String = "Insert into tr1(payee,date,amount,credit1,accounts1,fitid) values(@p0,@p1,@p2,@p3,@p4,@p5)"
                executetr1(sq1, odr1.GetString(0), CStr(Convert.ToDateTime(odr1.GetValue(3))), CStr(Convert.ToDouble(odr1.GetValue(1))), CStr(Convert.ToDouble(odr1.GetValue(2))), accounts1, CStr(fitid1))
            End While
            odr1.Close()
            ocn1.Close()

        End Using
    End Sub
#End Region
End Class
