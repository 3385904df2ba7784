' Stand-in for the SDK's encryption (TCAdmin.SDK.Security.Encryption): AES with a 128-bit key. The
' key is a random secret made once and kept in the data folder (encryption.key); each text gets a
' random IV, written ahead of the cipher text, and the whole is Base64.
Imports System.Security.Cryptography

Namespace TCAdmin.SDK.Security
    Public Class Encryption
        Private Shared ReadOnly KeyLock As New Object()
        Private Shared _key As Byte()

        Public Shared Function EncryptString128Bit(plainText As String) As String
            Using aes As Aes = Aes.Create()
                aes.KeySize = 128
                aes.Key = GetKey()
                aes.GenerateIV()
                Using encryptor As ICryptoTransform = aes.CreateEncryptor()
                    Dim data As Byte() = Text.Encoding.UTF8.GetBytes(If(plainText, String.Empty))
                    Dim cipher As Byte() = encryptor.TransformFinalBlock(data, 0, data.Length)
                    Dim result(aes.IV.Length + cipher.Length - 1) As Byte
                    Buffer.BlockCopy(aes.IV, 0, result, 0, aes.IV.Length)
                    Buffer.BlockCopy(cipher, 0, result, aes.IV.Length, cipher.Length)
                    Return Convert.ToBase64String(result)
                End Using
            End Using
        End Function

        Private Shared Function GetKey() As Byte()
            SyncLock KeyLock
                If _key Is Nothing Then
                    Dim file As String = IO.Path.Combine(Utility.GetDataFolder(), "encryption.key")
                    If Not IO.File.Exists(file) Then IO.File.WriteAllText(file, Convert.ToBase64String(Utility.RandomBytes(16)))
                    _key = Convert.FromBase64String(IO.File.ReadAllText(file).Trim())
                End If
                Return _key
            End SyncLock
        End Function
    End Class
End Namespace
