Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Reversible cipher for the values the program stores: the registry's database user, password and
''' system administrator password, and the users' passwords in Tbl_User. Text is read as UTF-8,
''' encrypted with TripleDES and returned as Base64; decryption reverses each step.
''' </summary>
Public Class CryptionAlgorithm
    Private Shared Function CreateCipher() As TripleDESCryptoServiceProvider
        Dim cipher As New TripleDESCryptoServiceProvider
        Using hash As New MD5CryptoServiceProvider
            cipher.Key = hash.ComputeHash(Encoding.UTF8.GetBytes("BelneNix"))
        End Using
        cipher.Mode = CipherMode.ECB
        cipher.Padding = PaddingMode.PKCS7
        Return cipher
    End Function

    Public Shared Function EncryptTextUsingUTF8(ByVal PlainText As String) As String
        Dim data As Byte() = Encoding.UTF8.GetBytes(PlainText)
        Using cipher = CreateCipher()
            Return Convert.ToBase64String(cipher.CreateEncryptor().TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    Public Shared Function DecryptTextUsingUTF8(ByVal EncryptedText As String) As String
        Dim data As Byte() = Convert.FromBase64String(EncryptedText)
        Using cipher = CreateCipher()
            Return Encoding.UTF8.GetString(cipher.CreateDecryptor().TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function
End Class
