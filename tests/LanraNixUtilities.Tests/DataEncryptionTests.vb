Imports System.IO
Imports Xunit

Public Class DataEncryptionTests

    <Fact>
    Public Sub EncryptDecrypt_RoundTripsAndIsRepeatable()
        Dim secret = DataEncryption.Encrypt("123-45-6789")
        Assert.NotEqual("123-45-6789", secret)
        Assert.Equal(secret, DataEncryption.Encrypt("123-45-6789"))
        Assert.Equal("123-45-6789", DataEncryption.Decrypt(secret))
    End Sub

    <Fact>
    Public Sub EmptyAndNullIds_StayEmpty()
        Assert.Equal("", DataEncryption.Encrypt(""))
        Assert.Equal("", DataEncryption.Decrypt(DBNull.Value))
        Assert.Equal("", DataEncryption.Decrypt(Nothing))
    End Sub

    <Fact>
    Public Sub CheckMd5_ComparesFileHashWithNameHash()
        Dim file = Path.GetTempFileName()
        Try
            IO.File.WriteAllText(file, "abc")
            Assert.True(DataEncryption.CheckMd5(file, "900150983CD24FB0D6963F7D28E17F72"))
            Assert.False(DataEncryption.CheckMd5(file, "00000000000000000000000000000000"))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

End Class
