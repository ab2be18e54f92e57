''' <summary>
''' Decrypts the given license key with a fixed passphrase and returns True only when the decrypted
''' text contains "Platinum".
''' </summary>
Public Class cedition1
#Region "check edition"
    Public Function checkedition(ByVal strkey1 As String) As Boolean
        Dim obj1 As New StringCipher
        Dim b As String
        Dim booleanreturn As Boolean = False
        b = obj1.DecryptString128Bit(strkey1, "YOUR_LICENSE_PASSPHRASE")
        If b.Contains("Platinum") Then
            booleanreturn = True
        End If
        Return booleanreturn
    End Function
#End Region
End Class
