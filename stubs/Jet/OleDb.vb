' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0) behind System.Data.OleDb: Mono's
' OleDb is not implemented and there is no Access engine on Linux. These classes take the members
' the add-in calls and hand the SQL to SQLite through Mono.Data.Sqlite; the .mdb file is a SQLite
' database laid out from src/FieldMappings.sql. Compiled into the add-in when not building on Windows.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Boolean] = 11
        WChar = 130
        LongVarWChar = 203
    End Enum

    Public NotInheritable Class OleDbConnection
        Inherits Global.System.Data.Common.DbConnection

        Private _connectionString As String = ""
        Friend ReadOnly Inner As New Global.Mono.Data.Sqlite.SqliteConnection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>Takes the Jet string's Data Source, resolving |DataDirectory| and Windows backslashes.</summary>
        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
                Dim jet As New Global.System.Data.Common.DbConnectionStringBuilder()
                jet.ConnectionString = value
                ' Only Data Source is carried over here; Provider and every other keyword in the
                ' Jet string are dropped, whereas real OleDb hands them all to the provider.
                Dim path As String = CStr(jet("Data Source"))
                If path.Contains("|DataDirectory|") Then
                    Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(dataDirectory) Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                    path = path.Replace("|DataDirectory|", dataDirectory)
                End If
                Dim sqlite As New Global.System.Data.Common.DbConnectionStringBuilder()
                sqlite("Data Source") = path.Replace("\"c, Global.System.IO.Path.DirectorySeparatorChar)
                sqlite("FailIfMissing") = "True"
                Inner.ConnectionString = sqlite.ConnectionString
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Return Inner.DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As Global.System.Data.Common.DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As Global.System.Data.Common.DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits Global.System.Data.Common.DbCommand

        Private _connection As OleDbConnection
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.CommandText = commandText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String
        Public Overrides Property CommandTimeout() As Integer = 30
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.None

        Protected Overrides Property DbConnection() As Global.System.Data.Common.DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As Global.System.Data.Common.DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As Global.System.Data.Common.DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As Global.System.Data.Common.DbTransaction

        ''' <summary>The SQLite command for this text, its ? placeholders bound in order.</summary>
        Private Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            ' Only CommandText and each parameter's Value reach SQLite: Transaction,
            ' CommandTimeout, CommandType and each parameter's type, size and direction are
            ' ignored, unlike real OleDbCommand, which applies them.
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(Me.CommandText, _connection.Inner)
            For Each parameter As OleDbParameter In _parameters
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = parameter.Value})
            Next
            Return command
        End Function

        ''' <summary>
        ''' Cancel and Prepare do nothing in this stub, while real OleDbCommand asks the provider to
        ''' cancel or prepare the statement.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Global.System.Data.Common.DbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As Global.System.Data.Common.DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using command As Global.Mono.Data.Sqlite.SqliteCommand = ToSqlite()
                Return command.ExecuteScalar()
            End Using
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits Global.System.Data.Common.DbParameter

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Precision and scale are taken but not stored, unlike the real constructor.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.ParameterName = name
            Me.OleDbType = dataType
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are independent here, so setting one leaves the other unchanged; in
        ''' real OleDbParameter each setter updates the other.
        ''' </summary>
        Public Property OleDbType() As OleDbType = OleDbType.WChar
        Public Overrides Property DbType() As DbType = DbType.String
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        Public Overrides Sub ResetDbType()
            Me.DbType = DbType.String
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits Global.System.Data.Common.DbParameterCollection

        Private ReadOnly _items As New Global.System.Collections.Generic.List(Of OleDbParameter)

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

        Public Overrides Function Add(ByVal value As Object) As Integer
            ' Nothing is accepted and stored here, whereas the real collection rejects a null
            ' parameter.
            _items.Add(CType(value, OleDbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, Global.System.Collections.ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As Global.System.Collections.IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As Global.System.Data.Common.DbParameter
            Return _items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As Global.System.Data.Common.DbParameter
            ' An unknown name gives IndexOf -1 and then ArgumentOutOfRangeException from the list,
            ' not the IndexOutOfRangeException that real OleDb throws.
            Return _items(IndexOf(parameterName))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As Global.System.Data.Common.DbParameter)
            _items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As Global.System.Data.Common.DbParameter)
            _items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits Global.System.Data.Common.DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnectionString As String)
            Me.SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub
    End Class

End Namespace
