Option Strict On
Option Explicit On

Imports System.IO
Imports System.Security
Imports System.Security.Cryptography


Public Class XMLCrypto

    ''' <summary>
    ''' Stays Nothing until SetKey is called, and ReadData refuses to run while it is Nothing.
    ''' </summary>
    Private mKey() As Byte
    Private mDES As DESCryptoServiceProvider
    Private mIV() As Byte

    Public Delegate Sub DataInputErrorEventHandler()
    Public Event DataInputError As DataInputErrorEventHandler

    Public Sub New()

        mKey = Nothing
        ' Eight bytes, the DES block size, but this buffer reaches the provider only through
        ' SetKey.
        ReDim mIV(7)
        mDES = New DESCryptoServiceProvider
    End Sub

    ''' <summary>
    ''' When Generate is True, the Key and IV arguments are ignored and the provider's fresh random
    ''' values are kept instead.
    ''' </summary>
    Public Sub SetKey(ByVal Key() As Byte, ByVal IV() As Byte, ByVal Generate As Boolean)

        If Generate Then
            mDES.GenerateKey()
            mDES.GenerateIV()
            mKey = mDES.Key
            mIV = mDES.IV

        Else
            ' The provider is assigned first, so if it rejects an unsupported key length, mKey
            ' keeps its previous value.
            mDES.Key = Key
            mDES.IV = IV
            mKey = Key
            mIV = IV

        End If

    End Sub

    Public Function ReadData(ByRef ds As DataSet, ByVal sFilename As String) As Boolean

        Dim fs As FileStream = Nothing
        If mKey Is Nothing Then
            MessageBox.Show("No DES key")
            Return False
        End If
        Try
            Cursor.Current = Cursors.WaitCursor
            fs = New FileStream(sFilename, FileMode.Open, FileAccess.Read)

            ' Decryption uses the provider's current Key and IV, which must match those used to
            ' encrypt the file.
            Dim dsDecryptor As ICryptoTransform = mDES.CreateDecryptor
            Dim readStream As New CryptoStream(fs, dsDecryptor, CryptoStreamMode.Read)
            ' IgnoreSchema skips any inline schema and loads only data that fits the DataSet's
            ' existing tables.
            ds.ReadXml(readStream, XmlReadMode.IgnoreSchema)
            fs.Close()
            Return True
        Catch e As Exception
            MessageBox.Show("Read Data error " & e.ToString)
            If fs IsNot Nothing Then
                fs.Close()
            End If
            Return False

        Finally
            ' The cursor is restored on both the success and the failure return paths.
            Cursor.Current = Cursors.Default
        End Try

    End Function

End Class
