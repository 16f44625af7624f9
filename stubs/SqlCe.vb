' Stand-in for SQL Server Compact's System.Data.SqlServerCe, which has no engine for Linux and no
' served package. It holds only the members that SylaVia calls and hands the real work on to
' SQLite through Mono.Data.Sqlite: a .sdf file here is an SQLite database.
Imports System.Collections.Generic
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlServerCe

    Public Class SqlCeConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection
        Private mConnectionString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            mConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return mConnectionString
            End Get
            Set(ByVal value As String)
                mConnectionString = value
            End Set
        End Property

        ' The file named by "Data Source = <file>; Password = <x>".
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Regex.Match(mConnectionString, "Data Source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        ' Opens the existing file only; like SQL Compact, a missing file is an error.
        Public Overrides Sub Open()
            If Not IO.File.Exists(DataSource) Then
                Throw New IO.FileNotFoundException("The database file cannot be found. [ Data Source = " & DataSource & " ]", DataSource)
            End If
            ' Only Data Source is passed on, so a Password in the string is ignored here, while
            ' SQL Server Compact needs it to open a protected file.
            Inner.ConnectionString = "Data Source=" & DataSource
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Transactions always throw here, unlike SQL Server Compact, which can begin them; a
            ' Transaction set on a command is not used either.
            Throw New NotSupportedException
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand(Nothing, Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Inner.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class SqlCeCommand
        Inherits DbCommand

        Private mConnection As SqlCeConnection
        Private ReadOnly mParameters As New SqlCeParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            mConnection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None
        Protected Overrides Property DbTransaction As DbTransaction

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return mConnection
            End Get
            Set(ByVal value As DbConnection)
                mConnection = CType(value, SqlCeConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        ' The text runs as written: SQLite reads [name] quoting and @p1 parameters as SQL Compact does.
        Private Function ToSqlite() As SqliteCommand
            ' CommandType is never read, so TableDirect text, which SQL Server Compact opens as a
            ' whole table, runs here as SQL.
            Dim command As New SqliteCommand(CommandText, mConnection.Inner)
            For Each p As SqlCeParameter In mParameters
                command.Parameters.Add(New SqliteParameter(p.ParameterName, p.Value))
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function
    End Class

    Public Class SqlCeParameter
        Inherits DbParameter

        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class SqlCeParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly mList As New List(Of SqlCeParameter)

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return mList
            End Get
        End Property

        Public Overrides Function Add(ByVal value As Object) As Integer
            mList.Add(CType(value, SqlCeParameter))
            Return mList.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            mList.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(mList, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mList.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return mList.IndexOf(TryCast(value, SqlCeParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return mList.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            mList.Insert(index, CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            mList.Remove(CType(value, SqlCeParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            mList.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return mList(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return mList(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            mList(index) = CType(value, SqlCeParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            SetParameter(IndexOf(parameterName), value)
        End Sub
    End Class

    Public Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Friend Builder As SqlCeCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As SqlCeCommand)
            Me.SelectCommand = selectCommand
        End Sub

        ' Every Update form (table, rows, DataSet table) ends here; a joined command builder first
        ' makes the commands that are not set.
        Protected Overrides Function Update(ByVal dataRows() As DataRow, ByVal tableMapping As Common.DataTableMapping) As Integer
            If Builder IsNot Nothing Then Builder.MakeCommands(Me)
            Return MyBase.Update(dataRows, tableMapping)
        End Function
    End Class

    ' Makes the INSERT and UPDATE of a "SELECT ... FROM <table>" from the table's columns, the
    ' UPDATE finding its row by the primary key (as ConflictOption.OverwriteChanges does).
    Public Class SqlCeCommandBuilder
        Inherits ComponentModel.Component

        Private mAdapter As SqlCeDataAdapter

        ''' <summary>
        ''' This option is never read: the UPDATE always finds its row by primary key alone, whereas
        ''' SQL Server Compact's builder with this default compares every searchable column's
        ''' original value.
        ''' </summary>
        Public Property ConflictOption As ConflictOption = ConflictOption.CompareAllSearchableValues

        Public Property DataAdapter As SqlCeDataAdapter
            Get
                Return mAdapter
            End Get
            Set(ByVal value As SqlCeDataAdapter)
                mAdapter = value
                value.Builder = Me
            End Set
        End Property

        Friend Sub MakeCommands(ByVal adapter As SqlCeDataAdapter)
            If adapter.InsertCommand IsNot Nothing AndAlso adapter.UpdateCommand IsNot Nothing Then Exit Sub
            Dim connection As SqlCeConnection = CType(adapter.SelectCommand.Connection, SqlCeConnection)
            Dim table As String = Regex.Match(adapter.SelectCommand.CommandText, "FROM\s+\[?(\w+)", RegexOptions.IgnoreCase).Groups(1).Value
            Dim columns As New List(Of String)
            Dim keys As New List(Of String)
            Dim wasClosed As Boolean = connection.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Using info As New SqliteCommand("PRAGMA table_info([" & table & "])", connection.Inner)
                Using reader As SqliteDataReader = info.ExecuteReader()
                    While reader.Read()
                        columns.Add(reader("name").ToString)
                        If Convert.ToInt32(reader("pk")) > 0 Then keys.Add(reader("name").ToString)
                    End While
                End Using
            End Using
            If wasClosed Then connection.Close()

            Dim insert As New SqlCeCommand(Nothing, connection)
            Dim update As New SqlCeCommand(Nothing, connection)
            Dim values As New List(Of String)
            Dim sets As New List(Of String)
            Dim wheres As New List(Of String)
            For i As Integer = 0 To columns.Count - 1
                values.Add("@p" & (i + 1))
                sets.Add("[" & columns(i) & "] = @p" & (i + 1))
                insert.Parameters.Add(New SqlCeParameter With {.ParameterName = "@p" & (i + 1), .SourceColumn = columns(i)})
                update.Parameters.Add(New SqlCeParameter With {.ParameterName = "@p" & (i + 1), .SourceColumn = columns(i)})
            Next
            For i As Integer = 0 To keys.Count - 1
                wheres.Add("[" & keys(i) & "] = @k" & (i + 1))
                update.Parameters.Add(New SqlCeParameter With {.ParameterName = "@k" & (i + 1), .SourceColumn = keys(i), .SourceVersion = DataRowVersion.Original})
            Next
            insert.CommandText = "INSERT INTO [" & table & "] ([" & String.Join("], [", columns) & "]) VALUES (" & String.Join(", ", values) & ")"
            ' No DELETE command is made, so an Update with deleted rows fails here, while the real
            ' builder makes one.
            update.CommandText = "UPDATE [" & table & "] SET " & String.Join(", ", sets) & " WHERE " & String.Join(" AND ", wheres)
            ' The made commands are stored on the adapter and reused by later Updates; SQL Server
            ' Compact's builder leaves these properties Nothing and supplies its commands as rows
            ' are updated.
            If adapter.InsertCommand Is Nothing Then adapter.InsertCommand = insert
            If adapter.UpdateCommand Is Nothing Then adapter.UpdateCommand = update
        End Sub
    End Class
End Namespace
