' Stand-in for the Jet OLE DB provider (System.Data.OleDb): Mono's own OleDb is not implemented and
' there is no Jet or Access on Linux. It holds only the members that the forms call, and hands the
' work to SQLite through Mono.Data.Sqlite. The file that a Data Source names (Jupiter.mdb,
' STAB_Databas.mdb) is opened in the current directory, whatever folder or server the name gives;
' a missing one is made from the schema of the same name (Jupiter.sql) beside the program.
' Where the forms rely on it, it behaves as Jet does: ? and @name parameters bind by position,
' TOP n works, dates are stored as text yyyy-MM-dd, a parameter without a value is refused, and a
' command on a closed connection throws.
Imports System.Data.Common
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Date] = 7
        DBDate = 133
        VarChar = 200
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _sqlite As SqliteConnection

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        ' The file name that the Data Source ends in, looked for in the current directory.
        Public Overrides ReadOnly Property DataSource() As String
            Get
                For Each part As String In _connectionString.Split(";"c)
                    Dim pair() As String = part.Split(New Char() {"="c}, 2)
                    If pair.Length = 2 AndAlso pair(0).Trim().ToLowerInvariant() = "data source" Then
                        ' The real OleDbConnection gives the Data Source value whole, but this
                        ' stub returns only the part after the last \ or /. For example, Data
                        ' Source=data\Jupiter.mdb gives Jupiter.mdb, and with no Data Source the
                        ' result is an empty string.
                        Return pair(1).Trim().Substring(pair(1).Trim().LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
                    End If
                Next
                Return ""
            End Get
        End Property

        Public Overrides Sub Open()
            Dim file As String = Path.Combine(Directory.GetCurrentDirectory(), DataSource)
            Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Path.ChangeExtension(DataSource, ".sql"))
            Dim isNew As Boolean = Not System.IO.File.Exists(file)
            _sqlite = New SqliteConnection("Data Source=" & file)
            _sqlite.Open()
            If isNew Then
                Using create As New SqliteCommand(System.IO.File.ReadAllText(schema), _sqlite)
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Not _sqlite Is Nothing Then _sqlite.Close()
            _sqlite = Nothing
        End Sub

        Friend ReadOnly Property Sqlite() As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If _sqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' This stub always gives an empty string. The real class gives the provider's
                ' version and throws while the connection is closed.
                Return ""
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            ' This stub always throws NotSupportedException, where the real connection changes the
            ' database of an open connection.
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' Transactions are not supported here, so BeginTransaction throws, where the real
            ' class starts a transaction.
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Dim command As New OleDbCommand
            command.Connection = Me
            Return command
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private _commandText As String = ""
        Private _connection As OleDbConnection
        Private _parameters As New OleDbParameterCollection
        Private _updatedRowSource As UpdateRowSource = UpdateRowSource.None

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

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                ' The getter always gives Nothing and the setter ignores its value, where the real
                ' command keeps the transaction it is given.
                Return Nothing
            End Get
            Set(ByVal value As DbTransaction)
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                ' The value is a fixed 30, the real default, but a set value is ignored here.
                Return 30
            End Get
            Set(ByVal value As Integer)
            End Set
        End Property

        Public Overrides Property CommandType() As CommandType
            Get
                ' The value is always Text and a set value is ignored, so StoredProcedure or
                ' TableDirect never takes effect as it would in the real class.
                Return CommandType.Text
            End Get
            Set(ByVal value As CommandType)
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean
            Get
                Return True
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return _updatedRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                _updatedRowSource = value
            End Set
        End Property

        ''' <summary>
        ''' Cancel and Prepare do nothing in this stub.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter
        End Function

        ' Rows changed; -1 for a SELECT, as Jet gives.
        Public Overrides Function ExecuteNonQuery() As Integer
            Using command As SqliteCommand = ToSqlite()
                If _commandText.TrimStart().StartsWith("SELECT", StringComparison.OrdinalIgnoreCase) Then
                    command.ExecuteReader().Close()
                    Return -1
                End If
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

        ' The SQLite command for this text: each ? and @name becomes a positional ?, bound to the
        ' parameter of the same position, and SELECT TOP n becomes a LIMIT.
        Private Function ToSqlite() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("The command requires an open and available Connection.")
            End If
            Dim sql As New StringBuilder
            Dim markers As Integer = 0
            Dim quote As Char = Nothing
            Dim i As Integer = 0
            While i < _commandText.Length
                Dim c As Char = _commandText.Chars(i)
                If quote <> Nothing Then
                    If c = quote Then quote = Nothing
                    sql.Append(c)
                ElseIf c = "'"c OrElse c = """"c Then
                    quote = c
                    sql.Append(c)
                ElseIf c = "["c Then
                    quote = "]"c
                    sql.Append(c)
                ElseIf c = "?"c OrElse c = "@"c Then
                    If c = "@"c Then
                        While i + 1 < _commandText.Length AndAlso (Char.IsLetterOrDigit(_commandText.Chars(i + 1)) OrElse _commandText.Chars(i + 1) = "_"c)
                            i += 1
                        End While
                    End If
                    sql.Append("?"c)
                    markers += 1
                Else
                    sql.Append(c)
                End If
                i += 1
            End While
            Dim text As String = sql.ToString()
            Dim top As RegularExpressions.Match = RegularExpressions.Regex.Match(text, "^\s*SELECT\s+TOP\s+(\d+)\s", RegularExpressions.RegexOptions.IgnoreCase)
            If top.Success Then
                text = "SELECT " & text.Substring(top.Length) & " LIMIT " & top.Groups(1).Value
            End If
            Dim command As New SqliteCommand(text, _connection.Sqlite)
            For position As Integer = 0 To markers - 1
                If position >= _parameters.Count OrElse _parameters(position).Value Is Nothing Then
                    Throw New InvalidOperationException("No value given for one or more required parameters.")
                End If
                Dim bound As New SqliteParameter
                bound.Value = ToStored(_parameters(position).Value)
                command.Parameters.Add(bound)
            Next
            Return command
        End Function

        ' A date is kept as text yyyy-MM-dd, with the time only when it has one.
        Private Shared Function ToStored(ByVal value As Object) As Object
            If TypeOf value Is DateTime Then
                Dim d As DateTime = CType(value, DateTime)
                If d.TimeOfDay = TimeSpan.Zero Then Return d.ToString("yyyy-MM-dd", Globalization.CultureInfo.InvariantCulture)
                Return d.ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            End If
            Return value
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _value As Object
        Private _size As Integer
        Private _isNullable As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer)
            ' The OleDbType argument is ignored and not kept, unlike in the real parameter.
            _name = name
            _size = size
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            Me.New(name, dataType, size)
            _sourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            _direction = direction
            _isNullable = isNullable
            _sourceVersion = srcVersion
            _value = value
        End Sub

        Public Overrides Property DbType() As DbType
            Get
                ' The getter always gives DbType.Object and the setter ignores its value, where
                ' the real parameter reports and keeps its type.
                Return DbType.Object
            End Get
            Set(ByVal value As DbType)
            End Set
        End Property

        Public Overrides Sub ResetDbType()
        End Sub

        Public Overrides Property Direction() As ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable() As Boolean
            Get
                Return _isNullable
            End Get
            Set(ByVal value As Boolean)
                _isNullable = value
            End Set
        End Property

        Public Overrides Property ParameterName() As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = value
            End Set
        End Property

        Public Overrides Property Size() As Integer
            Get
                Return _size
            End Get
            Set(ByVal value As Integer)
                _size = value
            End Set
        End Property

        Public Overrides Property SourceColumn() As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = value
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping() As Boolean
            Get
                ' The getter always gives False and the setter ignores its value, unlike the real
                ' parameter, which keeps it.
                Return False
            End Get
            Set(ByVal value As Boolean)
            End Set
        End Property

        Public Overrides Property SourceVersion() As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value() As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private _list As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal value As OleDbParameter) As OleDbParameter
            ' This stub does not check for a null parameter or one already held by another
            ' collection, which the real collection refuses with an exception.
            _list.Add(value)
            Return value
        End Function

        ' A parameter is found by its name whatever its case, as Jet finds it.
        Default Public Shadows ReadOnly Property Item(ByVal parameterName As String) As OleDbParameter
            Get
                ' A name that is not in the list gives index -1, so List throws
                ' ArgumentOutOfRangeException, where the real collection throws
                ' IndexOutOfRangeException.
                Return _list(IndexOf(parameterName))
            End Get
        End Property

        Default Public Shadows ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return _list(index)
            End Get
        End Property

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _list.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _list.IndexOf(CType(value, OleDbParameter))
        End Function

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return _list
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _list.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _list(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            _list.Add(CType(value, OleDbParameter))
            Return _list.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            _list.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_list, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _list.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _list.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _list.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _list.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _list(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _list(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Event RowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)

        Protected Overrides Function CreateRowUpdatedEvent(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping) As RowUpdatedEventArgs
            Return New OleDbRowUpdatedEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Sub OnRowUpdated(ByVal value As RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, CType(value, OleDbRowUpdatedEventArgs))
        End Sub
    End Class

    Public Class OleDbRowUpdatedEventArgs
        Inherits RowUpdatedEventArgs

        Public Sub New(ByVal dataRow As DataRow, ByVal command As IDbCommand, ByVal statementType As StatementType, ByVal tableMapping As DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub
    End Class

End Namespace
