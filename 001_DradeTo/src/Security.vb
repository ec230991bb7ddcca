Namespace Security
    ''' <summary>
    ''' The hand-off file's encoding: AES under a key drawn from the key text, as one Base64 line.
    ''' The same text and key always give the same line.
    ''' </summary>
    Public NotInheritable Class _O_Security
        Public Shared Function EncryptTextU(ByVal Text As String, ByVal Key As String) As String
            Using aes As System.Security.Cryptography.Aes = System.Security.Cryptography.Aes.Create(),
                  sha As System.Security.Cryptography.SHA256 = System.Security.Cryptography.SHA256.Create(),
                  md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
                Dim keyBytes As Byte() = System.Text.Encoding.Unicode.GetBytes(Key)
                aes.Key = sha.ComputeHash(keyBytes)
                aes.IV = md5.ComputeHash(keyBytes)
                Dim data As Byte() = System.Text.Encoding.Unicode.GetBytes(Text)
                Using encryptor As System.Security.Cryptography.ICryptoTransform = aes.CreateEncryptor()
                    Return Convert.ToBase64String(encryptor.TransformFinalBlock(data, 0, data.Length))
                End Using
            End Using
        End Function
    End Class
End Namespace
