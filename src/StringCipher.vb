Namespace Global.cs4
    ''' <summary>
    ''' 128-bit AES string cipher keyed from the passphrase. The text is the random IV followed by
    ''' the cipher bytes and a check value, in Base64. Wrong text or a wrong passphrase throws.
    ''' </summary>
    Public Class StringCipher
        ''' <summary>
        ''' Because the salt is fixed, the same passphrase always derives the same key bytes, so
        ''' text encrypted earlier can be decrypted with the passphrase alone.
        ''' </summary>
        Private Shared ReadOnly salt1 As Byte() = System.Text.Encoding.UTF8.GetBytes("calnevel.StringCipher")

        ''' <summary>
        ''' PBKDF2 with 1000 iterations yields 32 bytes. Both methods split them the same way: the
        ''' first 16 are the AES key and the last 16 the HMAC-SHA256 key.
        ''' </summary>
        Private Shared Function keys1(ByVal passphrase As String) As Byte()
            Using kd As New System.Security.Cryptography.Rfc2898DeriveBytes(passphrase, salt1, 1000)
                Return kd.GetBytes(32)
            End Using
        End Function

        Public Function EncryptString128Bit(ByVal plainText As String, ByVal passphrase As String) As String
            Dim k As Byte() = keys1(passphrase)
            Using aes1 As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
                aes1.KeySize = 128
                aes1.Key = k.Take(16).ToArray()
                ' A fresh random IV on each call makes two encryptions of the same text differ; it
                ' is stored in front so decryption can read it back.
                aes1.GenerateIV()
                Dim data As Byte() = System.Text.Encoding.UTF8.GetBytes(plainText)
                Dim enc As Byte() = aes1.CreateEncryptor().TransformFinalBlock(data, 0, data.Length)
                Dim body As Byte() = aes1.IV.Concat(enc).ToArray()
                Using h As New System.Security.Cryptography.HMACSHA256(k.Skip(16).ToArray())
                    ' The layout is the 16-byte IV, then the cipher bytes, then a 32-byte HMAC
                    ' over both. For example, "abc" pads to one 16-byte block, giving 64 bytes and
                    ' 88 Base64 characters.
                    Return Convert.ToBase64String(body.Concat(h.ComputeHash(body)).ToArray())
                End Using
            End Using
        End Function

        Public Function DecryptString128Bit(ByVal cipherText As String, ByVal passphrase As String) As String
            Dim k As Byte() = keys1(passphrase)
            Dim all As Byte() = Convert.FromBase64String(cipherText)
            ' 64 bytes is the shortest valid input: a 16-byte IV, at least one 16-byte padded
            ' block and 32 check bytes.
            If all.Length < 64 Then Throw New System.Security.Cryptography.CryptographicException("The text is not encrypted.")
            Dim body As Byte() = all.Take(all.Length - 32).ToArray()
            Using h As New System.Security.Cryptography.HMACSHA256(k.Skip(16).ToArray())
                ' The check runs before decryption, so altered text or a wrong passphrase fails
                ' here instead of yielding garbage or a padding error.
                If Not h.ComputeHash(body).SequenceEqual(all.Skip(all.Length - 32)) Then
                    Throw New System.Security.Cryptography.CryptographicException("Wrong text or passphrase.")
                End If
            End Using
            Using aes1 As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create()
                aes1.KeySize = 128
                aes1.Key = k.Take(16).ToArray()
                aes1.IV = body.Take(16).ToArray()
                Dim dec As Byte() = aes1.CreateDecryptor().TransformFinalBlock(body, 16, body.Length - 16)
                Return System.Text.Encoding.UTF8.GetString(dec)
            End Using
        End Function
    End Class
End Namespace
