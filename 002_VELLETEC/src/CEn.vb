' Encrypts and decrypts ASCII text with Triple DES and passes the ciphertext around as Base64. The
' key is the MD5 hash of a passphrase. Both methods share one static provider and hasher, and each
' call sets the key and ECB mode before it creates its transform.
Imports System.Security.Cryptography
Imports System.Text

Public Class CEn
    Private Shared DES As New TripleDESCryptoServiceProvider
    Private Shared MD5  As MD5CryptoServiceProvider = New MD5CryptoServiceProvider

    ''' <summary>
    ''' MD5 yields 16 bytes, which TripleDES accepts as a 128-bit key, so any passphrase length maps
    ''' to a valid key.
    ''' </summary>
    Private Shared Function MD5Hash(ByVal value As String) As Byte()
        Return MD5.ComputeHash((New ASCIIEncoding).GetBytes(value))
    End Function

    Public Shared Function Encrypt(ByVal stringToEncrypt As String, ByVal Key As String) As String
        DES.Key = MD5Hash(Key)
        DES.Mode = CipherMode.ECB
        Dim Buffer As Byte() = ASCIIEncoding.ASCII.GetBytes(stringToEncrypt)
        Return Convert.ToBase64String(DES.CreateEncryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function

    Public Shared Function Decrypt(ByVal encryptedString As String, ByVal key As String) As String
        Try
            DES.Key = MD5Hash(key)
            DES.Mode = CipherMode.ECB
            Dim Buffer As Byte() = Convert.FromBase64String(encryptedString)
            Return ASCIIEncoding.ASCII.GetString(DES.CreateDecryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
        Catch ex As Exception
            ' A wrong key breaks the padding check, and bad Base64 fails to parse; both cases end
            ' here with a warning box and an empty result.
            MessageBox.Show("Clave Incorrecta", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return ""
        End Try
    End Function

End Class
