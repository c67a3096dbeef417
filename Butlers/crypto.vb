Imports System.Security.Cryptography
Imports System.Text
Public Class Crypto

    ' geniero la chiave che utilizzo per la «crittografia» in una funzione a parte
    Public Shared Function Method(ByVal key As String) As TripleDES

        Using md5Hasher As New MD5CryptoServiceProvider()
            Method = New TripleDESCryptoServiceProvider()
            Method.Key = md5Hasher.ComputeHash(Encoding.Unicode.GetBytes(key))
        End Using
        Method.IV = New Byte(CInt(Method.BlockSize / 8 - 1)) {}

    End Function
    ' funzione che crittografa 
    Public Shared Function Encrypt(ByRef value As String, ByVal key As String) As Byte()

        ' attingo tramite method alla chiave 
        Using des As TripleDES = Method(key), desencrypt As ICryptoTransform = des.CreateEncryptor
            Dim buffer() As Byte = Encoding.Unicode.GetBytes(value)
            Return desencrypt.TransformFinalBlock(buffer, 0, buffer.Length)
        End Using

    End Function
    ' funzione che decrittografa
    Public Shared Function Decrypt(ByRef value As String, ByVal key As String) As String

        Dim buffer() As Byte = Convert.FromBase64String(value)

        ' attingo tramite method alla chiave 
        Using des As TripleDES = Method(key), desdencrypt As ICryptoTransform = des.CreateDecryptor
            Dim decryptbyte() As Byte = desdencrypt.TransformFinalBlock(buffer, 0, buffer.Length)

            Return UnicodeEncoding.Unicode.GetString(decryptbyte)
        End Using

    End Function

End Class
