' Stand-in for System.Data.OleDb and the Access engine (ACE OLE DB) it reaches, neither of which
' can be had here. Declared under the framework's own names so that no call in src/ changes, it
' hands the work on to SQLite through Mono.Data.Sqlite: the connection string's Data Source
' (Eventos.accdb) is opened as an SQLite file, and the Access SQL the program writes is turned
' into SQLite's (#MM/dd/yyyy# date literals, & joining strings, ? bound by position). Dates are
' stored as text in one form, yyyy-MM-dd HH:mm:ss, so comparisons between them hold.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Friend ReadOnly Inner As New SqliteConnection()
        Private _connectionString As String = ""

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>The OleDb string as given; its Data Source is the file SQLite opens. The
        ''' provider and the database password are not SQLite's and are left aside.</summary>
        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Dim archivo As Object = Nothing
                If builder.TryGetValue("Data Source", archivo) Then
                    Inner.ConnectionString = "Data Source=" & CStr(archivo).Replace("\"c, IO.Path.DirectorySeparatorChar) & ";Version=3;FailIfMissing=True"
                End If
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return Inner.Database
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Inner.DataSource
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

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Inner.ChangeDatabase(databaseName)
        End Sub

        Public Overrides Sub Close()
            Inner.Close()
        End Sub

        Public Overrides Sub Open()
            Inner.Open()
        End Sub

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return Inner.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly Inner As New SqliteCommand()
        Private _connection As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText As String
        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' Stored only: every command runs as text, where OleDb runs StoredProcedure and
        ''' TableDirect commands as such.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = DirectCast(value, OleDbConnection)
            End Set
        End Property

        ''' <summary>Bound by position, as OleDb binds them: the n-th parameter fills the n-th ?.</summary>
        Public Shadows ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        ''' <summary>
        ''' This is kept but never given to the SQLite command, and nothing is checked against a
        ''' transaction open on the connection. OleDb throws when a command runs on a connection
        ''' with a pending local transaction and its Transaction isn't set.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction

        Public Overrides Sub Cancel()
            Inner.Cancel()
        End Sub

        ''' <summary>
        ''' Empty here, where OleDb's Prepare readies the command on the provider and throws when
        ''' the connection isn't open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return Inner.CreateParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return Preparado().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return Preparado().ExecuteScalar()
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Preparado().ExecuteReader(behavior)
        End Function

        ''' <summary>The inner SQLite command, with the text translated and the parameters named
        ''' after their places.</summary>
        Private Function Preparado() As SqliteCommand
            ' With no Connection set this throws NullReferenceException, where OleDb throws
            ' InvalidOperationException.
            Inner.Connection = _connection.Inner
            Inner.CommandText = AccessSql.Expandir(AccessSql.ToSqlite(CommandText), _connection.Inner)
            For i As Integer = 0 To Inner.Parameters.Count - 1
                Dim p As SqliteParameter = Inner.Parameters(i)
                ' Names and Date values are rewritten on the caller's own parameter objects, so
                ' after a run a Date parameter holds a string; OleDb leaves both as they were set.
                p.ParameterName = "@p" & i
                If TypeOf p.Value Is Date Then p.Value = AccessSql.Texto(CDate(p.Value))
            Next
            Return Inner
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return DirectCast(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property
    End Class

    ''' <summary>What of Access SQL SQLite reads otherwise.</summary>
    Friend Module AccessSql
        Private ReadOnly SelectTodo As New Regex("^\s*select\s+\*\s+from\s+(.*\sjoin\s.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Private ReadOnly Tablas As New Regex("(?:from|join)[\s(]+\[?(\w+)", RegexOptions.IgnoreCase)

        ''' <summary>SELECT * over joined tables, with the names Access gives: a column that more
        ''' than one of the tables has is named Table.Column.</summary>
        Friend Function Expandir(sql As String, conexion As SqliteConnection) As String
            Dim partes As Match = SelectTodo.Match(sql)
            If Not partes.Success Then Return sql
            Dim columnas As New List(Of String())
            For Each tabla As String In Tablas.Matches(sql).Cast(Of Match).Select(Function(t) t.Groups(1).Value).Distinct()
                Using info As New SqliteCommand("PRAGMA table_info([" & tabla & "])", conexion), lector As SqliteDataReader = info.ExecuteReader()
                    While lector.Read()
                        columnas.Add({tabla, lector.GetString(1)})
                    End While
                End Using
            Next
            Return "SELECT " & String.Join(", ", columnas.Select(
                Function(c) "[" & c(0) & "].[" & c(1) & "]" & If(columnas.Where(Function(o) o(1) = c(1)).Count() > 1, " AS [" & c(0) & "." & c(1) & "]", ""))) & " FROM " & partes.Groups(1).Value
        End Function
        Private ReadOnly Partes As New Regex("('[^']*')|(""[^""]*"")|(\[[^\]]*\])|#([^#]+)#|(&)|(\?)")

        Friend Function Texto(fecha As Date) As String
            Return fecha.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        Friend Function ToSqlite(sql As String) As String
            Dim n As Integer = -1
            Return Partes.Replace(sql,
                Function(m As Match) As String
                    If m.Groups(4).Success Then
                        Return "'" & Texto(Date.Parse(m.Groups(4).Value, CultureInfo.InvariantCulture)) & "'"
                    ElseIf m.Groups(5).Success Then
                        ' Unlike Access's &, which joins Null as an empty string, SQLite's ||
                        ' gives NULL when either side is NULL.
                        Return "||"
                    ElseIf m.Groups(6).Success Then
                        n += 1
                        Return "@p" & n
                    End If
                    Return m.Value
                End Function)
        End Function
    End Module
End Namespace
