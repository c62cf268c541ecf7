' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono cannot run and whose
' engine isn't here. Only the members Vett calls, on System.Data.Common's base classes so that
' ADO.NET's own DbDataAdapter fills and updates. Each command hands its SQL unchanged to SQLite
' (Mono.Data.Sqlite), binding every ? in the order of its Parameters; the connection opens the
' Data Source's file name (Vett.mdb) in the working folder.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        VarWChar = 202
    End Enum

    Public Class OleDbConnection
        Inherits DbConnection

        Friend Sqlite As SqliteConnection

        Public Overrides Property ConnectionString() As String = ""

        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = ConnectionString
                Dim path As String = CStr(builder("Data Source"))
                ' Returns only the text after the last \ or /, so a full path becomes just its
                ' file name. OleDbConnection.DataSource gives the Data Source value unchanged.
                Return path.Substring(path.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return ConnectionState.Open
            End Get
        End Property

        Public Overrides Sub Open()
            Sqlite = New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub

        ' Not called by Vett or by ADO.NET.
        Public Overrides ReadOnly Property Database() As String
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Throw New NotSupportedException()
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Overrides Property CommandText() As String
        ''' <summary>
        ''' Defaults to 0 and is never passed to SQLite, whereas OleDbCommand defaults to 30
        ''' seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout() As Integer
        Public Overrides Property CommandType() As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible() As Boolean
        ''' <summary>
        ''' Defaults to None, whereas an OleDbCommand made by hand defaults to Both, which lets an
        ''' adapter's Update copy returned values back into the row.
        ''' </summary>
        Public Overrides Property UpdatedRowSource() As UpdateRowSource
        Public Shadows Property Connection() As OleDbConnection
        Protected Overrides Property DbTransaction() As DbTransaction

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return Connection
            End Get
            Set(ByVal value As DbConnection)
                Connection = CType(value, OleDbConnection)
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ' The SQLite command for this command's text, each ? bound in the order of Parameters.
        Private Function ToSqlite() As SqliteCommand
            Dim command As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each parameter As DbParameter In _parameters
                ' Only each parameter's value reaches SQLite. Direction, DbType and Size are
                ' dropped, so unlike OleDb no output parameter is ever written back.
                command.Parameters.Add(New SqliteParameter() With {.Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ToSqlite().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function

        ' Not called by Vett or by ADO.NET.
        Public Overrides Function ExecuteScalar() As Object
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub Prepare()
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Cancel()
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Throw New NotSupportedException()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter
    End Class

    ' Jet's LIKE, which ignores the case of every letter where SQLite's own ignores it for A-Z alone.
    ' Mono.Data.Sqlite finds it by its attribute and puts it in place of like() on every connection.
    <SqliteFunction(Name:="like", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class JetLike
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            If IsDBNull(args(0)) OrElse IsDBNull(args(1)) Then Return DBNull.Value
            ' Regex.Escape turns [ into a literal, so a pattern such as [ab]% matches only text
            ' starting with "[ab]". Jet reads [ab] as a set of characters.
            Dim pattern As String = "^" & Text.RegularExpressions.Regex.Escape(CStr(args(0))).Replace("%", ".*").Replace("_", ".") & "$"
            Dim options As Text.RegularExpressions.RegexOptions = Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline
            Return If(Text.RegularExpressions.Regex.IsMatch(CStr(args(1)), pattern, options), 1L, 0L)
        End Function
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        ''' <summary>
        ''' dataType is ignored, so DbType stays String, while the OleDbParameter constructor sets
        ''' OleDbType from it.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            ParameterName = name
            Me.Size = size
            SourceColumn = srcColumn
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.New(parameterName, dbType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Overrides Property DbType() As DbType = DbType.String
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        Public Overrides Property ParameterName() As String
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value() As Object

        ' Not called by Vett or by ADO.NET.
        Public Overrides Sub ResetDbType()
            Throw New NotSupportedException()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _items As New Collections.Generic.List(Of DbParameter)()

        Public Overrides Function Add(ByVal value As Object) As Integer
            ' Accepts any DbParameter, repeats included, while OleDbParameterCollection.Add throws
            ' for a parameter already in this or another collection.
            _items.Add(CType(value, DbParameter))
            Return _items.Count - 1
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Dim index As Integer = IndexOf(parameterName)
            If index < 0 Then Throw New IndexOutOfRangeException(parameterName)
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As Collections.IEnumerator
            Return _items.GetEnumerator()
        End Function

        ' Not called by Vett or by ADO.NET.
        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Throw New NotSupportedException()
            End Get
        End Property

        Public Overrides Sub AddRange(ByVal values As Array)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Clear()
            Throw New NotSupportedException()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Throw New NotSupportedException()
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Throw New NotSupportedException()
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            Throw New NotSupportedException()
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Throw New NotSupportedException()
        End Sub
    End Class

End Namespace
