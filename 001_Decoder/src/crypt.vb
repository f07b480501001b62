Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' 128-bit AES (Rijndael) over UTF-8 text, written as Base64. Key and IV both come from the
''' SHA-256 of the key string, so the same text and key give the same output in every run.
''' </summary>
Public Class crypt

    Private Function CreateRijndael(ByVal key As String) As RijndaelManaged
        Dim keyHash() As Byte
        Using sha As New SHA256Managed
            keyHash = sha.ComputeHash(Encoding.UTF8.GetBytes(key))
        End Using

        Dim rijndael As New RijndaelManaged
        rijndael.KeySize = 128
        rijndael.BlockSize = 128
        rijndael.Key = keyHash.Take(16).ToArray()
        rijndael.IV = keyHash.Skip(16).ToArray()
        Return rijndael
    End Function

    Public Function EncryptString128Bit(ByVal text As String, ByVal key As String) As String
        Using rijndael As RijndaelManaged = CreateRijndael(key), encryptor As ICryptoTransform = rijndael.CreateEncryptor()
            Dim plainBytes() As Byte = Encoding.UTF8.GetBytes(text)
            Return Convert.ToBase64String(encryptor.TransformFinalBlock(plainBytes, 0, plainBytes.Length))
        End Using
    End Function

    ''' <summary>
    ''' Gives an empty string for text that EncryptString128Bit did not make with this key.
    ''' </summary>
    Public Function DecryptString128Bit(ByVal text As String, ByVal key As String) As String
        Try
            Using rijndael As RijndaelManaged = CreateRijndael(key), decryptor As ICryptoTransform = rijndael.CreateDecryptor()
                Dim cipherBytes() As Byte = Convert.FromBase64String(text)
                ' A strict decoder also turns away bytes that happen to decrypt with valid padding.
                Return New UTF8Encoding(False, True).GetString(decryptor.TransformFinalBlock(cipherBytes, 0, cipherBytes.Length))
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function
End Class
