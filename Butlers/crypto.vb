Imports System.Security.Cryptography
Imports System.Text
Public Class Crypto

    ' geniero la chiave che utilizzo per la «crittografia» in una funzione a parte
    Public Shared Function CreateCipher(ByVal key As String) As TripleDES

        Using md5Hasher As New MD5CryptoServiceProvider()
            CreateCipher = New TripleDESCryptoServiceProvider()
            CreateCipher.Key = md5Hasher.ComputeHash(Encoding.Unicode.GetBytes(key))
        End Using
        CreateCipher.IV = New Byte(CInt(CreateCipher.BlockSize / 8 - 1)) {}

    End Function
    ' funzione che crittografa 
    Public Shared Function Encrypt(ByRef value As String, ByVal key As String) As Byte()

        ' attingo tramite CreateCipher alla chiave 
        Using des As TripleDES = CreateCipher(key), desencrypt As ICryptoTransform = des.CreateEncryptor
            Dim buffer() As Byte = Encoding.Unicode.GetBytes(value)
            Return desencrypt.TransformFinalBlock(buffer, 0, buffer.Length)
        End Using

    End Function
    ' funzione che decrittografa
    Public Shared Function Decrypt(ByRef value As String, ByVal key As String) As String

        Dim buffer() As Byte = Convert.FromBase64String(value)

        ' attingo tramite CreateCipher alla chiave 
        Using des As TripleDES = CreateCipher(key), desdecrypt As ICryptoTransform = des.CreateDecryptor
            Dim decryptbyte() As Byte = desdecrypt.TransformFinalBlock(buffer, 0, buffer.Length)

            Return UnicodeEncoding.Unicode.GetString(decryptbyte)
        End Using

    End Function

End Class
