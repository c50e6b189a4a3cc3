' Stand-in for System.Data.OleDb, which Mono does not implement. It is compiled into the program (a type
' in source wins over the framework's) and hands every call on to SQLite through Mono.Data.Sqlite. The
' Access files the code names are SQLite files here: a file that does not exist yet is made from the
' schema script of the same name plus ".sql" beside it. Like OleDb, parameters bind by position.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Sub Open()
            Dim found = Regex.Match(ConnectionString, "Data Source\s*=\s*'?([^';]*)", RegexOptions.IgnoreCase)
            If Not found.Success Then Throw New ArgumentException("Format of the initialization string does not conform to specification starting at index 0.")
            Dim source = found.Groups(1).Value.Trim().Replace("\", "/")
            Dim isNew = Not IO.File.Exists(source)
            If isNew AndAlso Not IO.File.Exists(source & ".sql") Then
                Throw New IO.FileNotFoundException("Could not find file '" & source & "'.", source)
            End If
            Sqlite = New SqliteConnection("Data Source=" & source)
            Sqlite.Open()
            If isNew Then
                Using create As New SqliteCommand(IO.File.ReadAllText(source & ".sql"), Sqlite)
                    create.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ' The name is kept by OleDb but plays no part in binding: the n-th value fills the n-th placeholder.
        Public Function AddWithValue(parameterName As String, value As Object) As Object
            Values.Add(value)
            Return value
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ' Each "?" or "@name" outside a quoted string is one placeholder, filled in order; Access's
        ' "SELECT TOP n" becomes SQLite's "LIMIT n".
        Friend Function Prepared() As SqliteCommand
            Dim n = 0
            Dim sql = Regex.Replace(CommandText, "'[^']*'|\?|@\w+", Function(m) If(m.Value.StartsWith("'"), m.Value, "@p" & Threading.Interlocked.Increment(n)))
            Dim top = Regex.Match(sql, "^\s*SELECT\s+TOP\s+(\d+)\s+", RegexOptions.IgnoreCase)
            If top.Success Then sql = "SELECT " & sql.Substring(top.Length).TrimEnd().TrimEnd(";"c) & " LIMIT " & top.Groups(1).Value
            If Parameters.Values.Count < n Then Throw New InvalidOperationException("No value given for one or more required parameters.")
            Dim command As New SqliteCommand(sql, Connection.Sqlite)
            For i = 0 To n - 1
                command.Parameters.AddWithValue("@p" & (i + 1), Parameters.Values(i))
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = Prepared()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ' The rows are read at once and the SQLite statement is finished, so that, as with Jet, a
        ' reader left open does not keep other connections from writing.
        Public Function ExecuteReader(Optional behavior As CommandBehavior = CommandBehavior.Default) As OleDbDataReader
            Dim rows As New DataTable
            Using command = Prepared(), reader = command.ExecuteReader(behavior)
                rows.Load(reader)
            End Using
            Return New OleDbDataReader(rows)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly rows As DataTable
        Private position As Integer = -1

        Friend Sub New(rows As DataTable)
            Me.rows = rows
        End Sub

        Public Function Read() As Boolean
            position += 1
            Return position < rows.Rows.Count
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return rows.Rows(position)(name)
            End Get
        End Property

        Public Sub Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly command As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            command = selectCommand
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            Using adapter As New SqliteDataAdapter(command.Prepared())
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class

End Namespace
