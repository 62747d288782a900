Imports System.IO
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Taxpayer ids are stored AES-encrypted (Base64). Key and IV are fixed, so the same id always
''' gives the same text and stored ids can be looked up by their encrypted form.
''' </summary>
Public Module DataEncryption

    Private ReadOnly Key As Byte() = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes("LanraNix.TaxSoftware.TaxId"))
    Private ReadOnly IV As Byte() = MD5.Create().ComputeHash(Encoding.UTF8.GetBytes("LanraNix.TaxSoftware.TaxId"))

    Public Function Encrypt(plainText As String) As String
        If String.IsNullOrEmpty(plainText) Then Return String.Empty
        Using aes As Aes = CreateAes(), encryptor = aes.CreateEncryptor()
            Dim data = Encoding.UTF8.GetBytes(plainText)
            Return Convert.ToBase64String(encryptor.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    Public Function Decrypt(cipherText As Object) As String
        If cipherText Is Nothing OrElse IsDBNull(cipherText) OrElse CStr(cipherText) = String.Empty Then Return String.Empty
        Using aes As Aes = CreateAes(), decryptor = aes.CreateDecryptor()
            Dim data = Convert.FromBase64String(CStr(cipherText))
            Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    ''' <summary>True when the MD5 of the file equals md5 (32 hex digits, any case).</summary>
    Public Function CheckMd5(filePath As String, md5Hash As Object) As Boolean
        Using hasher = MD5.Create(), stream = File.OpenRead(filePath)
            Dim actual = BitConverter.ToString(hasher.ComputeHash(stream)).Replace("-", "")
            Return String.Equals(actual, CStr(md5Hash), StringComparison.OrdinalIgnoreCase)
        End Using
    End Function

    Private Function CreateAes() As Aes
        Dim aes As Aes = Aes.Create()
        aes.Key = Key
        aes.IV = IV
        Return aes
    End Function

End Module
