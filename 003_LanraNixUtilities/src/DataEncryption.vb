Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Encrypts the tax IDs stored in the database (AES, Base64 text) and checks file MD5 sums. The key
''' and IV are fixed, so the same text always encrypts to the same value and lookups can compare
''' encrypted values.
''' </summary>
Public Class DataEncryption
    Private Shared ReadOnly Key As Byte() = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes("LanraNix.Utilities.DataEncryption.Key"))
    Private Shared ReadOnly IV As Byte() = MD5.Create().ComputeHash(Encoding.UTF8.GetBytes("LanraNix.Utilities.DataEncryption.IV"))

    Private Sub New()

    End Sub

    ''' <summary>
    ''' Returns the Base64 AES encryption of text; Nothing or "" gives "".
    ''' </summary>
    Public Shared Function Encrypt(ByVal text As String) As String
        If String.IsNullOrEmpty(text) Then Return String.Empty
        Using aes As Aes = Aes.Create()
            Using encryptor = aes.CreateEncryptor(Key, IV)
                Dim plain As Byte() = Encoding.UTF8.GetBytes(text)
                Return Convert.ToBase64String(encryptor.TransformFinalBlock(plain, 0, plain.Length))
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Reverses <see cref="Encrypt"/>; Nothing or "" gives "".
    ''' </summary>
    Public Shared Function Decrypt(ByVal text As String) As String
        If String.IsNullOrEmpty(text) Then Return String.Empty
        Using aes As Aes = Aes.Create()
            Using decryptor = aes.CreateDecryptor(Key, IV)
                Dim cipher As Byte() = Convert.FromBase64String(text)
                Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(cipher, 0, cipher.Length))
            End Using
        End Using
    End Function

    ''' <summary>
    ''' True when the MD5 of the file, as hex, equals md5 (case ignored).
    ''' </summary>
    Public Shared Function CheckMd5(ByVal path As String, ByVal md5 As String) As Boolean
        Using hasher = System.Security.Cryptography.MD5.Create(), stream = File.OpenRead(path)
            Dim hash As String = BitConverter.ToString(hasher.ComputeHash(stream)).Replace("-", "")
            Return String.Equals(hash, md5, StringComparison.OrdinalIgnoreCase)
        End Using
    End Function
End Class
