' REPLACEMENT for System.Data.OleDb, part 2 (see OleDbConnection.vb): the command and its
' parameters. As OLE DB does, the parameters are bound strictly by position, in the order of the
' Parameters collection, to the ? and @name placeholders of the SQL; their names play no part.
' Parameters left over past the last placeholder are not used.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Double] = 5
        Currency = 6
        TinyInt = 16
        VarChar = 200
    End Enum

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String = ""
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection
        Friend Property Connection As OleDbConnection

        Public Function ExecuteNonQuery() As Integer
            Dim sql As AccessSql = Nothing
            Using command As SqliteCommand = Prepare(sql)
                Dim count As Integer = command.ExecuteNonQuery()
                If sql.ChangesSchema Then Connection.ForgetSchema()
                Return count
            End Using
        End Function

        ''' <summary>The rows are read at once, so no lock stays on the file while the reader is open
        ''' and other commands may write meanwhile.</summary>
        Public Function ExecuteReader() As OleDbDataReader
            Using command As SqliteCommand = Prepare(Nothing)
                Using reader As SqliteDataReader = command.ExecuteReader()
                    Return New OleDbDataReader(reader)
                End Using
            End Using
        End Function

        ''' <summary>The first column of the first row; Nothing when there is no row.</summary>
        Public Function ExecuteScalar() As Object
            Dim reader As OleDbDataReader = ExecuteReader()
            Return If(reader.Read(), reader(0), Nothing)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Private Function Prepare(ByRef sql As AccessSql) As SqliteCommand
            If Connection Is Nothing Then Throw New InvalidOperationException("Connection プロパティが設定されていません。")
            sql = New AccessSql(CommandText, Connection)
            If sql.PlaceholderToDate.Count > Parameters.Count Then
                Throw New InvalidOperationException("1 つ以上の必要なパラメーターに値が設定されていません。")
            End If
            Dim command As SqliteCommand = Connection.Sqlite.CreateCommand()
            command.CommandText = sql.Text
            For i As Integer = 0 To sql.PlaceholderToDate.Count - 1
                command.Parameters.Add(New SqliteParameter() With {.Value = Parameters(i).Bound(sql.PlaceholderToDate(i))})
            Next
            Return command
        End Function
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Friend Property Type As OleDbType?

        ''' <summary>The value as SQLite gets it: converted to the declared type, a DateTime (or date
        ''' text going to a date column) as ISO text.</summary>
        Friend Function Bound(toDateColumn As Boolean) As Object
            If Value Is Nothing Then Throw New InvalidOperationException("パラメーター " & ParameterName & " には既定値がありません。")
            Dim v As Object = Value
            If TypeOf v Is DBNull Then Return v
            Select Case Type
                Case OleDbType.VarChar : v = Convert.ToString(v)
                Case OleDbType.SmallInt, OleDbType.Integer, OleDbType.TinyInt : v = Convert.ToInt64(v)
                Case OleDbType.Currency : v = Convert.ToDecimal(v)
                Case OleDbType.Double : v = Convert.ToDouble(v)
            End Select
            If TypeOf v Is Date Then Return AccessSql.ToIso(CDate(v))
            If toDateColumn AndAlso TypeOf v Is String Then Return If(AccessSql.ToIso(CStr(v)), v)
            Return v
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly _list As New List(Of OleDbParameter)

        Public Function Add(parameterName As String, dbType As OleDbType) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Type = dbType}
            _list.Add(p)
            Return p
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            _list.Add(p)
            Return p
        End Function

        Public Sub Clear()
            _list.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As OleDbParameter
            Get
                Return _list(index)
            End Get
        End Property

        ''' <summary>The first parameter of that name.</summary>
        Default Public ReadOnly Property Item(parameterName As String) As OleDbParameter
            Get
                Dim p As OleDbParameter = _list.Find(Function(x) String.Equals(x.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
                If p Is Nothing Then Throw New IndexOutOfRangeException("パラメーター '" & parameterName & "' はこの OleDbParameterCollection に含まれていません。")
                Return p
            End Get
        End Property
    End Class

End Namespace
