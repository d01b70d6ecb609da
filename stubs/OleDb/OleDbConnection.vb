' REPLACEMENT for System.Data.OleDb (Mono's throws "not implemented"), written for this suite: the
' Access database files are SQLite files here, and these classes hand the work on to SQLite through
' Mono.Data.Sqlite. Only the classes and members the suite calls are here. Compiled into each part
' as source (a type in source wins over System.Data's). This file: the connection and its
' transaction; OleDbCommand.vb: commands and parameters; OleDbDataReader.vb: reader and adapter;
' AccessSql.vb: the Access SQL the code sends, turned into SQLite's.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Takes the connection string as the code writes it: DATA SOURCE (any keyword case) is the file,
    ''' a Windows path whose "\" become "/"; PROVIDER and the password are ignored. Opens an existing
    ''' file only.
    ''' </summary>
    Public Class OleDbConnection
        Implements IDisposable

        Private ReadOnly _path As String = ""
        Private _sqlite As SqliteConnection
        Private _schema As Dictionary(Of String, List(Of String()))
        Friend ActiveTransaction As OleDbTransaction

        Public Sub New(connectionString As String)
            For Each part As String In connectionString.Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 AndAlso part.Substring(0, eq).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    _path = part.Substring(eq + 1).Trim().Trim(""""c).Replace("\"c, "/"c)
                End If
            Next
        End Sub

        Public Sub Open()
            If _sqlite IsNot Nothing Then Throw New InvalidOperationException("接続は既に開いています。")
            Dim builder As New SqliteConnectionStringBuilder
            builder.DataSource = _path
            builder.Version = 3
            builder.FailIfMissing = True
            Dim connection As New SqliteConnection(builder.ToString())
            Try
                connection.Open()
            Catch ex As SqliteException
                connection.Dispose()
                Throw New InvalidOperationException("データベース '" & _path & "' を開けません。" & ex.Message, ex)
            End Try
            _sqlite = connection
            ' another connection's write transaction on the same file is waited for
            Run("PRAGMA busy_timeout=10000")
        End Sub

        Public Sub Close()
            If _sqlite Is Nothing Then Return
            If ActiveTransaction IsNot Nothing Then ActiveTransaction.Finish() ' SQLite rolls it back
            _sqlite.Dispose()
            _sqlite = Nothing
            _schema = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Public Function BeginTransaction() As OleDbTransaction
            If ActiveTransaction IsNot Nothing Then Throw New InvalidOperationException("OleDbConnection は並列トランザクションをサポートしていません。")
            Run("BEGIN")
            ActiveTransaction = New OleDbTransaction(Me)
            Return ActiveTransaction
        End Function

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                If _sqlite Is Nothing Then Throw New InvalidOperationException("接続が開いていません。")
                Return _sqlite
            End Get
        End Property

        Friend Sub Run(sql As String)
            Using command As SqliteCommand = Sqlite.CreateCommand()
                command.CommandText = sql
                command.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>The columns (name, declared type) of a table or view; Nothing for any other name.</summary>
        Friend Function Columns(table As String) As List(Of String())
            If _schema Is Nothing Then
                _schema = New Dictionary(Of String, List(Of String()))(StringComparer.OrdinalIgnoreCase)
                For Each name As Object() In Query("SELECT name FROM sqlite_master WHERE type IN ('table','view')")
                    _schema(CStr(name(0))) = Nothing
                Next
            End If
            If Not _schema.ContainsKey(table) Then Return Nothing
            If _schema(table) Is Nothing Then
                Dim list As New List(Of String())
                For Each row As Object() In Query("PRAGMA table_info(""" & table.Replace("""", """""") & """)")
                    list.Add({CStr(row(1)), Convert.ToString(row(2))})
                Next
                _schema(table) = list
            End If
            Return _schema(table)
        End Function

        ''' <summary>After CREATE, ALTER or DROP the columns are read again.</summary>
        Friend Sub ForgetSchema()
            _schema = Nothing
        End Sub

        Private Function Query(sql As String) As List(Of Object())
            Dim rows As New List(Of Object())
            Using command As SqliteCommand = Sqlite.CreateCommand()
                command.CommandText = sql
                Using reader As SqliteDataReader = command.ExecuteReader()
                    While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        reader.GetValues(row)
                        rows.Add(row)
                    End While
                End Using
            End Using
            Return rows
        End Function
    End Class

    ''' <summary>BEGIN ... COMMIT / ROLLBACK on the connection it was begun on.</summary>
    Public Class OleDbTransaction

        Private _connection As OleDbConnection

        Friend Sub New(connection As OleDbConnection)
            _connection = connection
        End Sub

        Public Sub Commit()
            Connection.Run("COMMIT")
            Finish()
        End Sub

        Public Sub Rollback()
            Try
                Connection.Run("ROLLBACK")
            Finally
                Finish()
            End Try
        End Sub

        Private ReadOnly Property Connection As OleDbConnection
            Get
                If _connection Is Nothing Then Throw New InvalidOperationException("この OleDbTransaction は完了しています。使用できません。")
                Return _connection
            End Get
        End Property

        Friend Sub Finish()
            If _connection IsNot Nothing Then _connection.ActiveTransaction = Nothing
            _connection = Nothing
        End Sub
    End Class

End Namespace
