Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' 128-bit AES (Rijndael) helpers: strings kept in the config (the password) and the personal
''' documents stored encrypted on disk.
''' </summary>
Public Class SecurityUtils

    ''' <summary>
    ''' Only ActionEncrypt selects the encryptor in EncryptOrDecryptFile; any other value,
    ''' ActionDecrypt or not, decrypts.
    ''' </summary>
    Public Enum CryptoAction
        ActionEncrypt = 1
        ActionDecrypt = 2
    End Enum

    ''' <summary>
    ''' Key and IV of a string key: the two halves of its SHA-256 hash.
    ''' </summary>
    Private Shared Function HashOf(ByVal text As String) As Byte()
        ' SHA-256 yields 32 bytes, exactly a 16-byte key plus a 16-byte IV, and the same text
        ' always yields the same pair, so data encrypted earlier under a password decrypts again
        ' under it.
        Using sha As New SHA256Managed()
            Return sha.ComputeHash(Encoding.UTF8.GetBytes(text))
        End Using
    End Function

    Public Shared Function CreateKey(ByVal password As String) As Byte()
        Dim key(15) As Byte
        ' The first 16 hash bytes; CreateIV takes bytes 16 to 31, so key and IV never share a
        ' byte.
        Array.Copy(HashOf(password), 0, key, 0, 16)
        Return key
    End Function

    Public Shared Function CreateIV(ByVal password As String) As Byte()
        Dim iv(15) As Byte
        Array.Copy(HashOf(password), 16, iv, 0, 16)
        Return iv
    End Function

    Private Shared Function NewRijndael(ByVal key As Byte(), ByVal iv As Byte()) As RijndaelManaged
        Dim rijndael As New RijndaelManaged()
        ' A 128-bit key with a 128-bit block makes this Rijndael instance AES-128, and the IV must
        ' then be 16 bytes, as CreateIV gives.
        rijndael.KeySize = 128
        rijndael.BlockSize = 128
        rijndael.Key = key
        rijndael.IV = iv
        Return rijndael
    End Function

    ''' <summary>
    ''' The reverse of Base64-encoded cipher bytes of UTF-8 text made under the same key string;
    ''' input that is not Base64 throws a FormatException before any decryption starts.
    ''' </summary>
    Public Shared Function DecryptString128Bit(ByVal cipherText As String, ByVal key As String) As String
        Using rijndael As RijndaelManaged = NewRijndael(CreateKey(key), CreateIV(key))
            Dim cipherBytes As Byte() = Convert.FromBase64String(cipherText)
            Dim plainBytes As Byte() = rijndael.CreateDecryptor().TransformFinalBlock(cipherBytes, 0, cipherBytes.Length)
            Return Encoding.UTF8.GetString(plainBytes)
        End Using
    End Function

    Public Shared Sub EncryptOrDecryptFile(ByVal inputFile As String, ByVal outputFile As String, _
                                           ByVal key As Byte(), ByVal iv As Byte(), ByVal direction As CryptoAction)
        Using rijndael As RijndaelManaged = NewRijndael(key, iv)
            Dim transform As ICryptoTransform
            If direction = CryptoAction.ActionEncrypt Then
                transform = rijndael.CreateEncryptor()
            Else
                transform = rijndael.CreateDecryptor()
            End If
            ' Using disposes these in reverse order, so the CryptoStream closes first and writes
            ' its final padded block to output; without it the last block would be lost.
            ' FileMode.Create truncates an existing output file.
            Using input As New FileStream(inputFile, FileMode.Open, FileAccess.Read), _
                  output As New FileStream(outputFile, FileMode.Create, FileAccess.Write), _
                  crypto As New CryptoStream(output, transform, CryptoStreamMode.Write)
                input.CopyTo(crypto)
            End Using
        End Using
    End Sub

End Class
