Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Versleutelt tekst met AES. De uitkomst is Base64-tekst (IV gevolgd door de versleutelde
''' bytes), zodat File.WriteAllText hem kan opslaan.
''' </summary>
Public Class EncryptDecrypt
    Private Shared ReadOnly Sleutel As Byte() = New Rfc2898DeriveBytes("GARDELIN gebruikers", Encoding.UTF8.GetBytes("EncryptDecrypt"), 10000).GetBytes(32)

    Public Shared Function Encrypt(text As String) As String
        Using aes As Aes = Aes.Create()
            aes.Key = Sleutel
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(text)
            Dim versleuteld As Byte() = aes.CreateEncryptor().TransformFinalBlock(bytes, 0, bytes.Length)
            Return Convert.ToBase64String(aes.IV.Concat(versleuteld).ToArray())
        End Using
    End Function

    Public Shared Function Decrypt(text As String) As String
        Dim bytes As Byte() = Convert.FromBase64String(text)
        Using aes As Aes = Aes.Create()
            aes.Key = Sleutel
            aes.IV = bytes.Take(16).ToArray()
            Return Encoding.UTF8.GetString(aes.CreateDecryptor().TransformFinalBlock(bytes, 16, bytes.Length - 16))
        End Using
    End Function
End Class
