' Stand-in for System.Data.OleDb and the Jet engine, which Mono and Linux do not have.
' The OleDb classes that the program calls are built on the System.Data.Common base classes, so
' Fill, Update and table mappings are the framework's own; the storage and the SQL go to SQLite
' through Mono.Data.Sqlite. Like Jet, the Data Source of the connection string is the database file,
' relative to the current folder, a missing file is an error, and ? parameters bind by position.
' The Jet forms of SQL that the program sends (LCASE, DELETE with columns or * before FROM, a table
' in brackets after FROM) are turned into SQLite's; [bracketed] and `backticked` names SQLite takes
' as they are. SQLite has no database password: "Jet OLEDB:Database Password" is not enforced.
Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Engine As SqliteConnection

        Public Overrides Property ConnectionString As String

        Public Overrides Sub Open()
            Dim database As New SqliteConnection("Data Source=" & Path.GetFullPath(DataSource) & ";FailIfMissing=True")
            database.Open()
            Engine = database
        End Sub

        Public Overrides Sub Close()
            If Engine IsNot Nothing Then Engine.Dispose()
            Engine = Nothing
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Engine Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return CStr(New DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}("Data Source"))
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Here a closed connection has no Engine, so this throws NullReferenceException,
                ' where OleDbConnection throws InvalidOperationException.
                Return Engine.ServerVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' This returns the SQLite transaction itself, not an OleDbTransaction as the real
            ' OleDbConnection does.
            Return Engine.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText As String
        ''' <summary>
        ''' This defaults to 0 and is never passed on to SQLite, where the real OleDbCommand
        ''' defaults to 30 seconds and applies the timeout.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource
        Protected Overrides Property DbConnection As DbConnection
        ''' <summary>
        ''' The transaction is stored but never handed to the SqliteCommand, so the command runs the
        ''' same with or without one.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' The Jet forms that SQLite lacks: LCASE is LOWER, and Jet's DELETE may name columns or *
        ' before FROM and put the table in brackets.
        Private Shared Function ToSqlite(ByVal jet As String) As String
            Dim sql As String = Regex.Replace(jet, "\bLCASE\s*\(", "LOWER(", RegexOptions.IgnoreCase)
            Return Regex.Replace(sql, "^\s*DELETE\b.*?\bFROM\b\s*\(?\s*([\w\[\]`]+)\s*\)?", "DELETE FROM $1 ", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        End Function

        ' The parameters go over without their names, so SQLite binds them to the ? marks by position.
        Private Function Prepared() As SqliteCommand
            Dim command As New SqliteCommand(ToSqlite(CommandText), CType(Connection, OleDbConnection).Engine)
            For Each parameter As OleDbParameter In _parameters
                ' Only Value is copied, so Direction is ignored and output or return parameters
                ' are never filled in, unlike OleDb.
                command.Parameters.Add(New SqliteParameter() With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = Prepared()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As SqliteCommand = Prepared()
                Return command.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return Prepared().ExecuteReader(behavior)
        End Function

        ''' <summary>
        ''' An empty body here, where the real Prepare builds a prepared command and throws if the
        ''' connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        ''' <summary>
        ''' An empty body here, where the real Cancel tries to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ' SQLite takes the type of each value as it is, so the OleDb type is not kept.
        Public Sub New(ByVal parameterName As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            Me.ParameterName = parameterName
            Me.Size = size
            Me.SourceColumn = sourceColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dataType, size, sourceColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceVersion = sourceVersion
            Me.Value = value
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.New(parameterName, dataType, size, direction, False, precision, scale, sourceColumn, sourceVersion, value)
            Me.SourceColumnNullMapping = sourceColumnNullMapping
        End Sub

        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Precision As Byte
        Public Overrides Property Scale As Byte
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter() With {.ParameterName = parameterName, .Value = value}
            _items.Add(parameter)
            Return parameter
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As OleDbParameter In values
                _items.Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _items(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Only SelectCommand is retyped as OleDbCommand here; the real adapter also retypes
    ''' InsertCommand, UpdateCommand and DeleteCommand and has constructors that take a command or
    ''' SQL text.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
    End Class

End Namespace
