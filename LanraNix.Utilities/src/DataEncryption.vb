Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Tax ids are stored encrypted: AES with the program's own key, the result as Base64 text.
''' </summary>
Public Module DataEncryption
    ''' <summary>
    ''' Derived once from a fixed passphrase and salt into 48 bytes. CreateAes takes the first 32 as
    ''' the AES-256 key and the last 16 as the IV, so the same text always encrypts to the same
    ''' Base64.
    ''' </summary>
    Private ReadOnly Key As Byte() = New Rfc2898DeriveBytes("LanraNix.TaxSoftware.TaxId", Encoding.UTF8.GetBytes("LanraNixTaxIdSalt"), 1000).GetBytes(48)

    Public Function Encrypt(ByVal plainText As String) As String
        ' Null and empty both give "", and Decrypt turns "" back into "", so blank ids round-trip.
        If String.IsNullOrEmpty(plainText) Then Return ""
        Using aes As Aes = CreateAes(), enc = aes.CreateEncryptor()
            Dim data = Encoding.UTF8.GetBytes(plainText)
            Return Convert.ToBase64String(enc.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    Public Function Decrypt(ByVal cipherText As String) As String
        If String.IsNullOrEmpty(cipherText) Then Return ""
        Using aes As Aes = CreateAes(), dec = aes.CreateDecryptor()
            ' Text that is not Base64 makes FromBase64String throw, and cipher made with another
            ' key can throw in TransformFinalBlock.
            Dim data = Convert.FromBase64String(cipherText)
            Return Encoding.UTF8.GetString(dec.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    Private Function CreateAes() As Aes
        Dim aes As Aes = Aes.Create()
        aes.Key = Key.Take(32).ToArray()
        aes.IV = Key.Skip(32).ToArray()
        Return aes
    End Function
End Module
