Public NotInheritable Class Simple3Des
    Private TripleDes As New Security.Cryptography.TripleDESCryptoServiceProvider

    'The key and the initialization vector come from a hash of the given key,
    'so the same key always gives the same result.
    Public Sub New(ByVal key As String)
        Dim hash() As Byte
        Using sha As New Security.Cryptography.SHA256Managed
            hash = sha.ComputeHash(Text.Encoding.UTF8.GetBytes(key))
        End Using
        TripleDes.Key = hash.Take(24).ToArray()
        TripleDes.IV = hash.Skip(24).Take(8).ToArray()
    End Sub

    'Encrypts the text and returns it as Base64 text.
    Public Function EncryptData(ByVal plaintext As String) As String
        Dim plaintextBytes() As Byte = Text.Encoding.UTF8.GetBytes(plaintext)
        Using encryptor = TripleDes.CreateEncryptor()
            Return Convert.ToBase64String(encryptor.TransformFinalBlock(plaintextBytes, 0, plaintextBytes.Length))
        End Using
    End Function
End Class
