Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Reversible text encryption for stored user passwords and the Cloud_ID / Cloud_Password settings:
''' AES (CBC, PKCS7) over the UTF-8 text, with a fixed key and IV derived here, returned as Base64.
''' The same text always gives the same result, so a password can be compared in its encrypted form.
''' Up to 31 bytes of text give 44 characters, which fits the nvarchar(50) Password columns.
''' </summary>
Public Module Security1
    Private ReadOnly CipherKey As Byte() = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes("POS.Security1.Key"))
    Private ReadOnly CipherIV As Byte() = MD5.Create().ComputeHash(Encoding.UTF8.GetBytes("POS.Security1.IV"))

    Public Function encryptString(ByVal s As String) As String
        If String.IsNullOrEmpty(s) Then Return ""
        Using aes As Aes = Aes.Create()
            Using enc As ICryptoTransform = aes.CreateEncryptor(CipherKey, CipherIV)
                Dim plain As Byte() = Encoding.UTF8.GetBytes(s)
                Return Convert.ToBase64String(enc.TransformFinalBlock(plain, 0, plain.Length))
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Empty text decrypts to empty text; anything that is not the output of encryptString throws
    ''' (FormatException or CryptographicException).
    ''' </summary>
    Public Function decryptString(ByVal s As String) As String
        If String.IsNullOrEmpty(s) Then Return ""
        Using aes As Aes = Aes.Create()
            Using dec As ICryptoTransform = aes.CreateDecryptor(CipherKey, CipherIV)
                Dim cipher As Byte() = Convert.FromBase64String(s)
                Return Encoding.UTF8.GetString(dec.TransformFinalBlock(cipher, 0, cipher.Length))
            End Using
        End Using
    End Function
End Module
