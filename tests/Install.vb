Imports System.Data.SqlServerCe
Imports System.Security.Cryptography

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' A working folder laid out as the installer lays it out, under the literal C:\ file names that
' Form1 reads and writes, with the program's window shown in it.
Public Class Install
    Implements IDisposable

    ''' <summary>
    ''' Path of the converted database that Form1 produces; Query and Execute use it when no file is
    ''' given, while the installed copy lives under the program files name.
    ''' </summary>
    Public Const Database As String = "C:\recruitstudio\NorsaTix.sdf"
    ''' <summary>
    ''' Unique for each instance, since the N format gives the GUID as 32 hex digits without
    ''' hyphens, so one test's folder never holds another's files.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath, "sylavia" & Guid.NewGuid.ToString("N"))
    Public ReadOnly Data As New DataSet1
    Public Form As SylaVia.Form1
    ''' <summary>
    ''' Field initialisers run before the constructor body, so this holds the directory from before
    ''' New switches it, and Dispose puts it back.
    ''' </summary>
    Private ReadOnly mHome As String = Environment.CurrentDirectory

    Public Sub New(Optional ByVal withSchema As Boolean = True)
        Directory.CreateDirectory(Folder)
        ' The current directory is process-wide, which is why the assembly turns off test
        ' parallelisation; every relative or literal name below resolves inside Folder from here
        ' on.
        Environment.CurrentDirectory = Folder
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        ' Passing False lets a caller set up an install without the schema file.
        If withSchema Then File.Copy(Path.Combine(bin, "rstables.xsd"), "C:\program files\EVRORO\SylaVia\rstables.xsd")
        File.WriteAllBytes("C:\program files\EVRORO\SylaVia\NorsaTix.sdf", New Byte() {})
        ' The whole script goes to Execute as one command text against the empty file just
        ' written, giving the installed database that conversion and the tests then read or copy.
        Execute(File.ReadAllText(Path.Combine(bin, "NorsaTix.sql")), "C:\program files\EVRORO\SylaVia\NorsaTix.sdf")
    End Sub

    ' Adds a row with a value in every column, the given name and value pairs replacing those.
    Public Function AddRow(ByVal table As String, ParamArray pairs() As Object) As DataRow
        Dim t As DataTable = Data.Tables(table)
        Dim r As DataRow = t.NewRow
        For Each c As DataColumn In t.Columns
            Select Case c.DataType.Name
                ' Rows.Count counts only the rows before this one, since the row is added at the
                ' end, so defaults differ per row: the first Locations row gets Location0 in its
                ' Location column, the second Location1.
                Case "String" : r(c) = c.ColumnName & t.Rows.Count
                Case "DateTime" : r(c) = #1/2/2020#
                Case "Boolean" : r(c) = False
                Case "TimeSpan" : r(c) = TimeSpan.Zero
                ' Other types, numeric ones here, get Rows.Count + 1, so the first row gets 1 and
                ' the second 2.
                Case Else : r(c) = t.Rows.Count + 1
            End Select
        Next
        ' Pairs are read as name then value; an odd count makes pairs(i + 1) run past the end.
        For i As Integer = 0 To pairs.Length - 1 Step 2
            r(CStr(pairs(i))) = pairs(i + 1)
        Next
        t.Rows.Add(r)
        Return r
    End Function

    ' Writes Data as the old data file, DES-encrypted with the program's key.
    Public Sub WriteDataFile()
        ' Form.Key and Form.IV are read here, so Show must have run first, as Convert ensures.
        Using des As New DESCryptoServiceProvider, fs As New FileStream("C:\Recruitstudio\RSXMLDES.dat", FileMode.Create),
              cs As New CryptoStream(fs, des.CreateEncryptor(Form.Key, Form.IV), CryptoStreamMode.Write)
            ' The Using block disposes in reverse order, so the CryptoStream writes its final
            ' padded block before the FileStream closes.
            Data.WriteXml(cs)
        End Using
    End Sub

    Public Function Show() As SylaVia.Form1
        Form = New SylaVia.Form1
        Form.Show()
        Return Form
    End Function

    ' Writes the data file and clicks Start with only "Convert Database" ticked.
    Public Function Convert(Optional ByVal answer As Func(Of String, DialogResult) = Nothing) As List(Of String)
        ' Show has to come before WriteDataFile, which needs the form's key.
        If Form Is Nothing Then Show()
        WriteDataFile()
        Form.CheckBox2.Checked = False
        ' answer is handed to Dialogs to pick a DialogResult from each message's text; Messages is
        ' read before the Using block disposes it.
        Using dialogs As New Dialogs(answer)
            Form.Button1.PerformClick()
            Return dialogs.Messages
        End Using
    End Function

    Public Shared Function Query(ByVal sql As String, Optional ByVal file As String = Database) As DataTable
        Dim table As New DataTable
        Using connection As New SqlCeConnection("Data Source = " & file)
            Dim adapter As New SqlCeDataAdapter(New SqlCeCommand(sql, connection))
            ' Fill opens and closes the connection itself, so no explicit Open is needed here,
            ' unlike in Execute.
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Public Shared Sub Execute(ByVal sql As String, Optional ByVal file As String = Database)
        Using connection As New SqlCeConnection("Data Source = " & file)
            connection.Open()
            Dim command As SqlCeCommand = connection.CreateCommand()
            command.CommandText = sql
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Form is Nothing when Show never ran, and a test may already have closed it.
        If Form IsNot Nothing AndAlso Not Form.IsDisposed Then Form.Dispose()
        ' The directory is restored first, returning later tests to where they started, before
        ' Folder and everything in it is removed.
        Environment.CurrentDirectory = mHome
        Directory.Delete(Folder, True)
    End Sub
End Class
