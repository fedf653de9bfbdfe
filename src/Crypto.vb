Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Decrypts the activation text of Config_Load: base64 of TripleDES (ECB) under the MD5 of the
''' key.
''' </summary>
Public Class Crypto
    Public Shared Function Decrypt(ByVal text As String, ByVal key As String) As String
        Dim des As New TripleDESCryptoServiceProvider
        des.Key = New MD5CryptoServiceProvider().ComputeHash(Encoding.ASCII.GetBytes(key))
        des.Mode = CipherMode.ECB
        Dim buf() As Byte = Convert.FromBase64String(text)
        Return Encoding.ASCII.GetString(des.CreateDecryptor().TransformFinalBlock(buf, 0, buf.Length))
    End Function
End Class
