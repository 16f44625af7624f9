Imports System.Security.Cryptography

Public Class XMLCryptoTests
    ''' <summary>
    ''' Eight bytes each, matching the DES key and block size, so the same pair can encrypt here and
    ''' be handed to SetKey.
    ''' </summary>
    Private ReadOnly Key() As Byte = {11, 22, 33, 44, 55, 66, 77, 88}
    Private ReadOnly IV() As Byte = {8, 7, 6, 5, 4, 3, 2, 1}

    <Fact>
    Public Sub ReadDataDecryptsTheOldDataFileIntoTheSchemasTables()
        Dim source As New DataSet1
        source.Users.AddUsersRow("ann", "pw", "A", 0, 0, False, "", "", False, False, False, "")
        source.Titles.AddTitlesRow("Dr")
        Dim file As String = Path.GetTempFileName
        ' Encrypts the serialised DataSet the same way Install.WriteDataFile does, giving a file
        ' in the old format.
        Using des As New DESCryptoServiceProvider, fs As New FileStream(file, FileMode.Create), cs As New CryptoStream(fs, des.CreateEncryptor(Key, IV), CryptoStreamMode.Write)
            source.WriteXml(cs)
        End Using

        Dim crypto As New SylaVia.XMLCrypto
        crypto.SetKey(Key, IV, False)
        Dim ds As DataSet = New DataSet1
        Assert.True(crypto.ReadData(ds, file))
        Assert.Equal("ann", ds.Tables("Users").Rows(0)("UserName"))
        Assert.Equal("Dr", ds.Tables("Titles").Rows(0)(0))

        ' Plain text cannot be decrypted, so ReadData returns False and reports a message starting
        ' with Read Data error, which Dialogs collects.
        IO.File.WriteAllText(file, "not encrypted data")
        Using dialogs As New Dialogs
            Assert.False(crypto.ReadData(New DataSet1, file))
            Assert.StartsWith("Read Data error", dialogs.Messages.Single)
        End Using
    End Sub
End Class
