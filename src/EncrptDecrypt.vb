''' <summary>
''' Encrypts the plain user file UD.dat into UserDetails.dat with AES, and decrypts it back into
''' UserDetails_dec.dat. A new IV is written ahead of each encrypted file.
''' </summary>
Public Class EncrptDecrypt
    Private ReadOnly key As Byte() = Encoding.ASCII.GetBytes("KeyInjectionTool-UserDetails-Key")
    Dim plainPath As String = AppDomain.CurrentDomain.BaseDirectory & "UD.dat"
    Dim encryptedPath As String = AppDomain.CurrentDomain.BaseDirectory & "UserDetails.dat"
    Dim decryptedPath As String = AppDomain.CurrentDomain.BaseDirectory & "UserDetails_dec.dat"

    Public Function Encrypt_File() As String
        Try
            Using cipher As Aes = Aes.Create()
                Dim data As Byte() = File.ReadAllBytes(plainPath)
                Dim encrypted As Byte() = cipher.CreateEncryptor(key, cipher.IV).TransformFinalBlock(data, 0, data.Length)
                File.WriteAllBytes(encryptedPath, cipher.IV.Concat(encrypted).ToArray())
            End Using
        Finally
            ' The plain file goes even when encryption fails, so no password stays readable.
            File.Delete(plainPath)
        End Try
        Return "1"
    End Function

    Public Sub Decrypt_File()
        Using cipher As Aes = Aes.Create()
            Dim data As Byte() = File.ReadAllBytes(encryptedPath)
            File.WriteAllBytes(decryptedPath, cipher.CreateDecryptor(key, data.Take(16).ToArray()).TransformFinalBlock(data, 16, data.Length - 16))
        End Using
    End Sub
End Class
