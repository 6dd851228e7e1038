''' <summary>
''' Encrypts the plain user file UD.dat into UserDetails.dat with AES, and decrypts it back into
''' UserDetails_dec.dat. A new IV is written ahead of each encrypted file.
''' </summary>
Public Class EncrptDecrypt
    Private ReadOnly key As Byte() = Encoding.ASCII.GetBytes("KeyInjectionTool-UserDetails-Key")
    Dim plainftp As String = AppDomain.CurrentDomain.BaseDirectory & "UD.dat"
    Dim encftp As String = AppDomain.CurrentDomain.BaseDirectory & "UserDetails.dat"
    Dim decftp As String = AppDomain.CurrentDomain.BaseDirectory & "UserDetails_dec.dat"

    Public Function Encrypt_File() As String
        Try
            Using cipher As Aes = Aes.Create()
                Dim data As Byte() = File.ReadAllBytes(plainftp)
                Dim encrypted As Byte() = cipher.CreateEncryptor(key, cipher.IV).TransformFinalBlock(data, 0, data.Length)
                File.WriteAllBytes(encftp, cipher.IV.Concat(encrypted).ToArray())
            End Using
        Finally
            ' The plain file goes even when encryption fails, so no password stays readable.
            File.Delete(plainftp)
        End Try
        Return "1"
    End Function

    Public Sub Decrypt_File()
        Using cipher As Aes = Aes.Create()
            Dim data As Byte() = File.ReadAllBytes(encftp)
            File.WriteAllBytes(decftp, cipher.CreateDecryptor(key, data.Take(16).ToArray()).TransformFinalBlock(data, 16, data.Length - 16))
        End Using
    End Sub
End Class
