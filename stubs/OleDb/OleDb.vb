' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement and whose
' engine and .mdb file cannot be had here. It is compiled into the program as source, so these types
' take the place of System.Data's own, and it hands the work on to SQLite through Mono.Data.Sqlite:
' - the connection string's Data Source names the database file, in Windows notation; a missing file
'   is created from the .sql script of the same name beside it;
' - the SQL runs as the program writes it: Jet's & joins strings, ? parameters bind in their order;
' - a data reader names its column types as OLE DB does ("DBTYPE_I4", "DBTYPE_WVARCHAR", ...);
' - ExecuteNonQuery counts the rows that a view's INSTEAD OF triggers change too.
' Only the types and members that the program calls are here.
Imports System.Data.Common
Imports System.IO
Imports System.Collections.Generic
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' The real OleDbType enum has many more members; only these five are declared here, with the
    ''' same values as the real ones.
    ''' </summary>
    Public Enum OleDbType
        [Integer] = 3
        Currency = 6
        [Boolean] = 11
        DBDate = 133
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ''' <summary>The full path of the file that "Data Source" names, from the working directory.</summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Return Path.GetFullPath(CStr(builder("Data Source")).Replace("\"c, Path.DirectorySeparatorChar))
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return DataSource
            End Get
        End Property

        ''' <summary>
        ''' Here this is a fixed empty string, even while the connection is closed. The real
        ''' OleDbConnection reports the provider's version and throws InvalidOperationException
        ''' while closed.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        ''' <summary>
        ''' Calling Open on an open connection here replaces the SQLite connection. The real
        ''' OleDbConnection throws InvalidOperationException in that case.
        ''' </summary>
        Public Overrides Sub Open()
            Dim file As String = DataSource
            Dim script As String = Path.ChangeExtension(file, ".sql")
            Dim create As Boolean = Not IO.File.Exists(file)
            Sqlite = New SqliteConnection("Data Source=" & file)
            Sqlite.Open()
            If create Then
                Using command As New SqliteCommand(IO.File.ReadAllText(script), Sqlite)
                    command.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then
                Sqlite.Close()
                Sqlite = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Transactions are refused here, whereas the real OleDbConnection begins one through the
        ''' provider.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private _commandText As String = ""
        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            _commandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return _commandText
            End Get
            Set(ByVal value As String)
                _commandText = value
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>
        ''' This defaults to 0 and is never applied to the SQLite command. The real OleDbCommand
        ''' defaults to 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout() As Integer
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Protected Overrides Property DbTransaction() As DbTransaction
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource

        ''' <summary>
        ''' Cancel and Prepare do nothing here, unlike the real OleDbCommand.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        ''' <summary>
        ''' Calls made through the DbCommand base get the SqliteDataReader itself, not an
        ''' OleDbDataReader. Its GetDataTypeName therefore gives SQLite's names rather than the
        ''' DBTYPE_ ones.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return ToSqlite().ExecuteScalar()
        End Function

        ''' <summary>
        ''' SQLite's own count leaves out the rows that INSTEAD OF triggers change, so the rows are
        ''' counted with total_changes() before and after.
        ''' </summary>
        Public Overrides Function ExecuteNonQuery() As Integer
            ' A SELECT changes nothing, so it returns 0 here. The real OleDbCommand returns -1 for
            ' statements other than INSERT, UPDATE and DELETE.
            Dim before As Long = TotalChanges()
            ToSqlite().ExecuteNonQuery()
            Return CInt(TotalChanges() - before)
        End Function

        Private Function TotalChanges() As Long
            Using command As New SqliteCommand("SELECT total_changes()", _connection.Sqlite)
                Return CLng(command.ExecuteScalar())
            End Using
        End Function

        ''' <summary>The same statement for SQLite, with the parameters' values in their order.</summary>
        Private Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(JetToSqlite(_commandText), _connection.Sqlite)
            For Each parameter As OleDbParameter In _parameters
                command.Parameters.Add(New SqliteParameter() With {.Value = parameter.Value})
            Next
            Return command
        End Function

        ''' <summary>Jet's string operator &amp; becomes SQLite's ||, outside quotes and brackets.</summary>
        Friend Shared Function JetToSqlite(ByVal sql As String) As String
            Dim result As New StringBuilder()
            Dim closer As Char = Nothing
            For Each c As Char In sql
                If closer <> Nothing Then
                    If c = closer Then closer = Nothing
                    result.Append(c)
                ElseIf c = "&"c Then
                    result.Append("||")
                Else
                    If c = "'"c Or c = """"c Then closer = c
                    If c = "["c Then closer = "]"c
                    result.Append(c)
                End If
            Next
            Return result.ToString()
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The OleDbType argument is dropped here, so DbType stays Object. The real constructor
        ''' sets the parameter's type from it.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            ParameterName = name
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, _
                ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, _
                ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            ' Precision and scale are dropped here, and ToSqlite passes on only Value. Output
            ' directions therefore never receive a value back.
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType() As DbType = DbType.Object
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of OleDbParameter)

        Public Overrides Function Add(ByVal value As Object) As Integer
            ' A Nothing value is added here rather than refused with ArgumentNullException as in
            ' the real collection. A value of another type fails in CType with
            ' InvalidCastException.
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides ReadOnly Property IsFixedSize() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized() As Boolean
            Get
                Return False
            End Get
        End Property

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

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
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
    End Class

    ''' <summary>
    ''' Only DbDataAdapter's own members exist here. The real class adds constructors that take a
    ''' SELECT text or command, and typed command properties.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

    ''' <summary>
    ''' Unlike the real OleDbDataReader, this one does not derive from DbDataReader or implement
    ''' IDataReader. It offers only these five members.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly _reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            _reader = reader
        End Sub

        Public Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public ReadOnly Property FieldCount() As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Public Function GetValue(ByVal ordinal As Integer) As Object
            Return _reader.GetValue(ordinal)
        End Function

        ''' <summary>The OLE DB name of the column's type: numbers of whole units have "_I" in it.</summary>
        Public Function GetDataTypeName(ByVal ordinal As Integer) As String
            ' Int16 and Int64 columns also report "DBTYPE_I4" here, where the real provider would
            ' say DBTYPE_I2 or DBTYPE_I8. Any type not listed falls to "DBTYPE_BYTES".
            Select Case Type.GetTypeCode(_reader.GetFieldType(ordinal))
                Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64
                    Return "DBTYPE_I4"
                Case TypeCode.Boolean
                    Return "DBTYPE_BOOL"
                Case TypeCode.Decimal
                    Return "DBTYPE_CY"
                Case TypeCode.Double
                    Return "DBTYPE_R8"
                Case TypeCode.DateTime
                    Return "DBTYPE_DATE"
                Case TypeCode.String
                    Return "DBTYPE_WVARCHAR"
                Case Else
                    Return "DBTYPE_BYTES"
            End Select
        End Function

        Public Sub Close()
            _reader.Close()
        End Sub
    End Class

End Namespace
