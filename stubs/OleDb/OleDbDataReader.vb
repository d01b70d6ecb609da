' REPLACEMENT for System.Data.OleDb, part 3 (see OleDbConnection.vb): the data reader and the data
' adapter. The values are Mono.Data.Sqlite's for the declared column types (SMALLINT Int16, INT Int32,
' MONEY Decimal, DOUBLE Double, DATETIME DateTime, VARCHAR String; expressions Int64, Double or
' String), DBNull for NULL. A column is found by name as OLE DB finds it: the exact name first, then
' one that differs in case, kana type or width only.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Private ReadOnly _names As String()
        Private ReadOnly _types As Type()
        Private ReadOnly _rows As New List(Of Object())
        Private _row As Integer = -1
        Private _closed As Boolean

        Friend Sub New(reader As SqliteDataReader)
            ReDim _names(reader.FieldCount - 1)
            ReDim _types(reader.FieldCount - 1)
            For i As Integer = 0 To reader.FieldCount - 1
                _names(i) = reader.GetName(i)
            Next
            While reader.Read()
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                _rows.Add(values)
                For i As Integer = 0 To values.Length - 1
                    ' A column's type is the runtime type of its first non-null value, and the
                    ' declared type only when all values are NULL; the real OleDbDataReader takes
                    ' it from the provider's column metadata.
                    If _types(i) Is Nothing AndAlso Not TypeOf values(i) Is DBNull Then _types(i) = values(i).GetType()
                Next
            End While
            For i As Integer = 0 To _types.Length - 1
                If _types(i) Is Nothing Then _types(i) = reader.GetFieldType(i)
            Next
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return _rows.Count > 0
            End Get
        End Property

        Public ReadOnly Property FieldCount As Integer
            Get
                Return _names.Length
            End Get
        End Property

        Public ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Function Read() As Boolean
            If _closed Then Throw New InvalidOperationException("リーダーが閉じているときに Read を呼び出すことはできません。")
            If _row < _rows.Count Then _row += 1
            Return _row < _rows.Count
        End Function

        Public Sub Close()
            _closed = True
        End Sub

        Default Public ReadOnly Property Item(ordinal As Integer) As Object
            Get
                If _closed OrElse _row < 0 OrElse _row >= _rows.Count Then Throw New InvalidOperationException("行または列にデータが存在しません。")
                Return _rows(_row)(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return Item(GetOrdinal(name))
            End Get
        End Property

        Public Function GetName(ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Public Function GetOrdinal(name As String) As Integer
            Dim i As Integer = Array.IndexOf(_names, name)
            If i >= 0 Then Return i
            Dim compare As CompareInfo = CultureInfo.InvariantCulture.CompareInfo
            i = Array.FindIndex(_names, Function(n) compare.Compare(n, name, CompareOptions.IgnoreCase Or CompareOptions.IgnoreKanaType Or CompareOptions.IgnoreWidth) = 0)
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Friend Function GetFieldType(ordinal As Integer) As Type
            Return _types(ordinal)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Private ReadOnly _command As OleDbCommand

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            _command = New OleDbCommand() With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        ''' <summary>Adds the rows (and the columns the table lacks) and returns the number of rows.</summary>
        Public Function Fill(dataTable As DataTable) As Integer
            ' The connection must already be open here; the real Fill opens a closed connection
            ' and closes it again afterwards.
            Dim reader As OleDbDataReader = _command.ExecuteReader()
            For i As Integer = 0 To reader.FieldCount - 1
                If Not dataTable.Columns.Contains(reader.GetName(i)) Then dataTable.Columns.Add(reader.GetName(i), reader.GetFieldType(i))
            Next
            Dim count As Integer = 0
            While reader.Read()
                Dim row As DataRow = dataTable.NewRow()
                For i As Integer = 0 To reader.FieldCount - 1
                    row(reader.GetName(i)) = reader(i)
                Next
                dataTable.Rows.Add(row)
                count += 1
            End While
            ' This accepts every pending change in the table, not only the rows just added as the
            ' real Fill does.
            dataTable.AcceptChanges()
            Return count
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
