''' <summary>
''' Imports an OFX or QFX bank statement into tr1 for a chosen account. Load lists accounts through
''' qifall1, and Button1 picks the file. Button2 checks the path and account, calls readofx1, runs
''' updateall and reports the count, then reopens transall1 in the same MDI parent. readofx1 reads
''' the file as a flat run of tags. It keeps the current transaction's fields in locals until its
''' closing tag inserts the row, and tracks whether it is inside LEDGERBAL to take the balance.
''' </summary>
Public Class ofximport1
    Private Sub ofximport1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim obj As New qifall1
        obj.loadaccounts1(ComboBox1)
        If ComboBox1.Items.Count > 0 Then
            ' The first account is preselected.
            ComboBox1.SelectedIndex = 0
        Else
            ' With no accounts the combo stays empty, and Button2 then stops at its account check.
            MsgBox("Please add Accounts (Accounts -> Add Accounts)", MsgBoxStyle.Information, "Information")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fi As New OpenFileDialog
        fi.Title = "Please select the OFX file"
        ' The filter offers two entries: OFX/QFX files and all files.
        fi.Filter = "OFX Files (*.ofx;*.qfx)|*.ofx;*.qfx|All Files (*.*)|*.*"
        If fi.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = fi.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' FileExists is False for an empty path, so a file never chosen is caught here.
        If Not My.Computer.FileSystem.FileExists(TextBox1.Text) Then
            MsgBox("Please select an OFX file", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("Please select an Account", MsgBoxStyle.Information, "Information")
            Exit Sub
        End If
        ' cnt1 counts rows actually inserted, not the transactions in the file.
        Dim cnt1 As Integer = readofx1(TextBox1.Text, ComboBox1.Text)
        Dim obj As New TransactionManager
        ' updateall runs after the import, so it covers the new rows.
        obj.updateall()
        MsgBox(cnt1 & " Transactions Imported", MsgBoxStyle.Information, "Information")
        Try
            ' The form is closed before it is shown again, so it opens afresh. Any failure to
            ' close is ignored.
            transall1.Close()
        Catch ex As Exception

        End Try
        ' The transactions form becomes a child of this form's MDI parent.
        transall1.MdiParent = Me.MdiParent
        transall1.Show()
    End Sub

    ''' <summary>
    ''' Each STMTTRN of the statement goes into tr1 for accounts1: a negative TRNAMT as an expense
    ''' (amount), a positive one as a credit (credit1), with its DTPOSTED date, its FITID, and its
    ''' NAME or else its MEMO as payee. A FITID already in tr1 is not imported again. The ledger
    ''' balance (LEDGERBAL) becomes the account's balance. Tags are read the same way whether the
    ''' file is SGML (OFX 1.x, leaf tags not closed) or XML (OFX 2.x). Returns the rows added.
    ''' </summary>
    Public Function readofx1(ByVal str1 As String, ByVal accounts1 As String) As Integer
        ' The invariant culture parses "12.50" with a period as the decimal point in any locale.
        Dim inv1 As System.Globalization.CultureInfo = System.Globalization.CultureInfo.InvariantCulture
        Dim cnt1 As Integer = 0
        Dim payee1 As String = "", memo1 As String = "", fitid1 As String = "", date1 As String = "", amount1 As String = ""
        Dim ledger1 As Boolean = False
        Dim balance1 As String = "", baldate1 As String = ""
        Using c1 As New SqlServerCe.SqlCeConnection
            c1.ConnectionString = My.Settings.Test11ConnectionString
            c1.Open()
            Dim sc1 As New SqlServerCe.SqlCeCommand
            sc1.Connection = c1
            ' Splitting on "<" gives one piece per tag, and the text after ">" is the value. For
            ' example, "<TRNAMT>-12.50" gives the tag TRNAMT and the value -12.50. An XML closing
            ' tag such as "/TRNAMT>" yields an empty value.
            For Each part1 As String In My.Computer.FileSystem.ReadAllText(str1).Split("<"c)
                Dim k As Integer = part1.IndexOf(">"c)
                ' Pieces without ">", such as the header text before the first tag, are skipped.
                If k < 0 Then Continue For
                ' HtmlDecode turns entities such as &amp; back into &.
                Dim value1 As String = System.Net.WebUtility.HtmlDecode(part1.Substring(k + 1).Trim())
                ' Tag names are upper-cased, so case differences still match. Closing leaf tags
                ' such as /NAME keep their slash and match no case.
                Select Case part1.Substring(0, k).Trim().ToUpper()
                    Case "STMTTRN"
                        ' The fields are reset at each opening tag, so a field missing in one
                        ' transaction is not carried over from the previous one.
                        payee1 = "" : memo1 = "" : fitid1 = "" : date1 = "" : amount1 = ""
                    Case "NAME"
                        payee1 = value1
                    Case "MEMO"
                        memo1 = value1
                    Case "FITID"
                        fitid1 = value1
                    Case "DTPOSTED"
                        date1 = value1
                    Case "TRNAMT"
                        amount1 = value1
                    Case "/STMTTRN"
                        ' An empty or missing TRNAMT makes Double.Parse throw out of readofx1.
                        ' Rows inserted before that point stay.
                        Dim amt1 As Double = Double.Parse(amount1, inv1)
                        sc1.Parameters.Clear()
                        sc1.CommandText = "Insert into tr1 (payee,date,amount,credit1,accounts1,fitid) values(@payee,@date,@amount,@credit1,@accounts1,@fitid)"
                        ' NAME is used as the payee; MEMO is used only when NAME is empty.
                        sc1.Parameters.AddWithValue("@payee", If(payee1 <> "", payee1, memo1))
                        ' DTPOSTED is yyyyMMdd, then an optional time and time zone.
                        sc1.Parameters.AddWithValue("@date", DateTime.ParseExact(date1.Substring(0, 8), "yyyyMMdd", inv1))
                        ' The sign picks the column. TRNAMT -42.10 gives amount 42.10 and credit1
                        ' 0; TRNAMT 1500 gives amount 0 and credit1 1500; zero puts 0 in both.
                        sc1.Parameters.AddWithValue("@amount", If(amt1 < 0, -amt1, 0))
                        sc1.Parameters.AddWithValue("@credit1", If(amt1 < 0, 0, amt1))
                        sc1.Parameters.AddWithValue("@accounts1", accounts1)
                        sc1.Parameters.AddWithValue("@fitid", fitid1)
                        ' Any insert that fails is skipped without a message and is not counted.
                        Try
                            ' tr1.fitid is unique, so a transaction imported before fails here and is skipped.
                            sc1.ExecuteNonQuery()
                            cnt1 = cnt1 + 1
                        Catch ex As Exception
                        End Try
                    Case "LEDGERBAL"
                        ' The flag limits BALAMT and DTASOF to the ledger block, so values in
                        ' other blocks, such as AVAILBAL, are ignored.
                        ledger1 = True
                    Case "/LEDGERBAL"
                        ledger1 = False
                    Case "BALAMT"
                        If ledger1 Then balance1 = value1
                    Case "DTASOF"
                        If ledger1 Then baldate1 = value1
                End Select
            Next
            ' The balance is written only when a ledger BALAMT was read. If several appear, the
            ' last one wins.
            If balance1 <> "" Then
                sc1.Parameters.Clear()
                ' The row is matched by name1 and none is inserted, so an account without a
                ' tbalances1 row gets no balance.
                sc1.CommandText = "Update tbalances1 set balance=@balance, date1=@date1 where name1=@name1"
                sc1.Parameters.AddWithValue("@balance", Double.Parse(balance1, inv1))
                ' A missing or short DTASOF falls back to today's date.
                sc1.Parameters.AddWithValue("@date1", If(baldate1.Length >= 8, DateTime.ParseExact(baldate1.Substring(0, 8), "yyyyMMdd", inv1), Today))
                sc1.Parameters.AddWithValue("@name1", accounts1)
                sc1.ExecuteNonQuery()
            End If
            c1.Close()
        End Using
        ' Returns the number of rows inserted, which Button2 shows.
        Return cnt1
    End Function
End Class
