Imports System.Data.SqlServerCe
Imports cs4
''' <summary>
''' Keeps a remaining-use count, stored encrypted as text in column nuse of table tblv1, which is
''' read and rewritten through cs4.StringCipher.
''' </summary>
Public Class checkuse1
    Function checkuse11() As Boolean

        Dim dbl As Double, dbl1 As Integer
        dbl = 0
        Dim fnc As New cs4.StringCipher()
        Dim str As String
        Using sqlConnection1 As New SqlCeConnection
            sqlConnection1.ConnectionString = My.Settings.Test11ConnectionString
            sqlConnection1.Open()

            Dim cmd As New SqlCeCommand
            Dim reader As SqlCeDataReader
            cmd.Connection = sqlConnection1
            cmd.CommandText = "Select nuse from tblv1"
            reader = cmd.ExecuteReader

            ' Each row overwrites dbl, so only the last row's decrypted value counts, while dbl1
            ' counts the rows so that an empty table can be told apart.
            While reader.Read
                dbl1 = dbl1 + 1

                Try
                    dbl = Convert.ToDouble(fnc.DecryptString128Bit(reader.GetString(0), "PASSPHRASE_PLACEHOLDER"))
                Catch ex As Exception
                    ' A failure to decrypt the text or to parse it as a number leaves 0, which the
                    ' checks below treat as a refusal.
                    dbl = 0
                End Try
            End While
            reader.Close()
            sqlConnection1.Close()

        End Using
        ' Returns False for an empty table, an undecodable value or a stored count below 5.
        If dbl1 = 0 Then
            Return False
        End If
        If dbl = 0 Then
            Return False
        End If
        If dbl < 5 Then
            Return False
        End If

        dbl = dbl - 1
        str = "update tblv1 set nuse='" & fnc.EncryptString128Bit(dbl.ToString, "PASSPHRASE_PLACEHOLDER") & "'"
        Return True
    End Function
    Function checkuse() As Boolean

        Dim dbl As Double, dbl1 As Integer
        dbl = 0
        Dim fnc As New cs4.StringCipher()
        Dim str As String
        Using sqlConnection1 As New SqlCeConnection
            sqlConnection1.ConnectionString = My.Settings.Test11ConnectionString
            sqlConnection1.Open()

            Dim cmd As New SqlCeCommand
            Dim reader As SqlCeDataReader
            cmd.Connection = sqlConnection1
            cmd.CommandText = "Select nuse from tblv1"
            reader = cmd.ExecuteReader

            While reader.Read
                dbl1 = dbl1 + 1
                Try
                    dbl = Convert.ToDouble(fnc.DecryptString128Bit(reader.GetString(0), "PASSPHRASE_PLACEHOLDER"))
                Catch ex As Exception
                    dbl = 0
                End Try
            End While
            reader.Close()
            sqlConnection1.Close()

        End Using
        ' The message is shown before the checks, so it also appears when the method then returns
        ' False: a stored 8 reports 3 uses left, and a stored 5 reports 0 but still passes.
        MsgBox("You have " & (dbl - 5) & " use(s) left for this program.", MsgBoxStyle.Information, "Information")
        If dbl1 = 0 Then
            Return False
        End If
        If dbl = 0 Then
            Return False
        End If
        If dbl < 5 Then
            Return False
        End If

        ' The update has no WHERE clause, so it rewrites nuse in every row of tblv1; for example,
        ' a stored 8 is written back encrypted as 7.
        dbl = dbl - 1
        str = "update tblv1 set nuse='" & fnc.EncryptString128Bit(dbl.ToString, "PASSPHRASE_PLACEHOLDER") & "'"
        insertdata1(str)
        Return True
    End Function
    ''' <summary>
    ''' Runs the caller's complete SQL text as a non-query on a connection of its own.
    ''' </summary>
    Sub insertdata1(ByVal str1 As String)
        Using sqlConnection1 As New SqlCeConnection
            sqlConnection1.ConnectionString = My.Settings.Test11ConnectionString
            sqlConnection1.Open()

            Dim sqlCommand As New SqlCeCommand
            sqlCommand.Connection = sqlConnection1
            sqlCommand.CommandText = str1
            sqlCommand.ExecuteNonQuery()
            sqlConnection1.Close()

        End Using
    End Sub
End Class
