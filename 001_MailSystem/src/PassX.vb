''' <summary>
''' Encrypts and decrypts strings with RijndaelManaged in ECB mode under a key derived from a
''' passphrase, exchanging ciphertext as Base64. Both functions derive the key the same way, so a
''' change to one needs the same change in the other. Both return Nothing on any exception.
''' </summary>
Module PassX
    Public Function XValvitorSifrele(ByVal input As String, ByVal pass As String) As String
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Md5Hasher As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim encrypted As String = ""
        Try
            ' The 32-byte key is filled from the 16-byte MD5 digest of the ASCII pass by the two
            ' copies below, which XValvitorCoz repeats exactly.
            Dim hash(31) As Byte
            Dim temp As Byte() = Md5Hasher.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(pass))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = System.Security.Cryptography.CipherMode.ECB
            Dim Encryptor As System.Security.Cryptography.ICryptoTransform = AES.CreateEncryptor
            Dim Buffer As Byte() = System.Text.Encoding.UTF8.GetBytes(input)
            ' The padded ciphertext is returned as Base64 so it can be stored and shown as text.
            encrypted = System.Convert.ToBase64String(Encryptor.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return encrypted
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Function XValvitorCoz(ByVal input As String, ByVal pass As String) As String
        Dim AES As New System.Security.Cryptography.RijndaelManaged
        Dim Md5Hasher As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim decrypted As String = ""
        Try
            Dim hash(31) As Byte
            Dim temp As Byte() = Md5Hasher.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(pass))
            Array.Copy(temp, 0, hash, 0, 16)
            Array.Copy(temp, 0, hash, 15, 16)
            AES.Key = hash
            AES.Mode = System.Security.Cryptography.CipherMode.ECB
            Dim Decryptor As System.Security.Cryptography.ICryptoTransform = AES.CreateDecryptor
            ' Input that is not valid Base64, or a wrong pass that leaves invalid padding, throws
            ' here and yields Nothing.
            Dim Buffer As Byte() = System.Convert.FromBase64String(input)
            decrypted = System.Text.Encoding.UTF8.GetString(Decryptor.TransformFinalBlock(Buffer, 0, Buffer.Length))
            Return decrypted
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

End Module
