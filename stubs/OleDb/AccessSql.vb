' REPLACEMENT for System.Data.OleDb, part 4 (see OleDbConnection.vb): the Access SQL the suite sends,
' turned into SQLite's. Outside string literals and [names]:
'   #date#                      -> 'yyyy-MM-dd HH:mm:ss' (the form of every DATETIME column)
'   @name and ?                 -> ? (bound strictly by position, never by name)
'   DELETE * FROM               -> DELETE FROM
'   SELECT TOP n ...            -> SELECT ... LIMIT n
'   LEN(                        -> LENGTH(
'   a & b, 'x' + b, a + 'x'     -> a || b (text joined; + only beside a string literal)
' Dates: a quoted literal or a String parameter that reads as a date ('2024/10/01',
' '2024/10/01 13:05:09', '10/1/2024') becomes ISO text when it goes to or is compared with a column
' declared DATE/TIME: an INSERT value by its place in the column list (or in the table), the right
' side of col = / <> / < / > / <= / >= (also SET col=), either side of col BETWEEN .. AND ... Date-like
' text for any other column is left as it is. DateTime parameters always become ISO text.
' Bracketed names (also with full-width parentheses inside), Is Null, LIKE '%x%' and INSERT without a
' column list need no change.
Imports System.Globalization

Namespace Global.System.Data.OleDb

    Friend Class AccessSql

        Private Enum Kind
            Space
            Literal     ' 'text'
            DateValue   ' #date#
            Bracketed   ' [name]
            Word        ' name, keyword or number
            Placeholder ' ? or @name
            Symbol
        End Enum

        Private Class Token
            Public Kind As Kind
            Public Text As String
            Public ToDateColumn As Boolean
        End Class

        Private Shared ReadOnly DateFormats As String() = {
            "yyyy/M/d", "yyyy/M/d H:m", "yyyy/M/d H:m:s", "yyyy-M-d", "yyyy-M-d H:m", "yyyy-M-d H:m:s",
            "yyyy-M-d H:m:s.FFFFFFF", "M/d/yyyy", "M/d/yyyy H:m", "M/d/yyyy H:m:s", "M/d/yyyy h:m:s tt"}
        Private Shared ReadOnly Comparisons As String() = {"=", "<>", "<", ">", "<=", ">=", "!="}
        Private Shared ReadOnly TwoCharSymbols As String() = {"<>", "<=", ">=", "!=", "||"}

        ''' <summary>The SQLite text.</summary>
        Public ReadOnly Text As String
        ''' <summary>One entry per placeholder, in order: whether its value goes to a date column.</summary>
        Public ReadOnly PlaceholderToDate As New List(Of Boolean)
        ''' <summary>CREATE, ALTER or DROP: the connection's column cache is stale afterwards.</summary>
        Public ReadOnly ChangesSchema As Boolean

        Private ReadOnly _tokens As List(Of Token)
        Private ReadOnly _connection As OleDbConnection
        Private _dateColumns As HashSet(Of String)

        Public Sub New(access As String, connection As OleDbConnection)
            _connection = connection
            _tokens = Tokenize(access)
            Dim first As String = FirstWord()
            ChangesSchema = first = "CREATE" OrElse first = "ALTER" OrElse first = "DROP"
            If first = "INSERT" Then MarkInsertValues()
            MarkComparisons()

            Dim limit As String = Nothing
            For i As Integer = 0 To _tokens.Count - 1
                Dim t As Token = _tokens(i)
                Select Case t.Kind
                    Case Kind.DateValue
                        t.Text = Quote(If(ToIso(t.Text.Trim("#"c)), t.Text.Trim("#"c)))
                    Case Kind.Literal
                        If t.ToDateColumn Then
                            Dim iso As String = ToIso(Unquote(t.Text))
                            If iso IsNot Nothing Then t.Text = Quote(iso)
                        End If
                    Case Kind.Placeholder
                        t.Text = "?"
                        PlaceholderToDate.Add(t.ToDateColumn)
                    Case Kind.Symbol
                        If t.Text = "&" Then t.Text = "||"
                        If t.Text = "+" AndAlso (IsKind(Before(i), Kind.Literal) OrElse IsKind(After(i), Kind.Literal)) Then t.Text = "||"
                        If t.Text = "*" AndAlso IsWord(Before(i), "DELETE") Then t.Text = ""
                    Case Kind.Word
                        Select Case t.Text.ToUpperInvariant()
                            Case "LEN"
                                If IsSymbol(After(i), "(") Then t.Text = "LENGTH"
                            Case "TOP"
                                Dim n As Integer = After(i), count As Integer
                                If limit Is Nothing AndAlso (IsWord(Before(i), "SELECT") OrElse IsWord(Before(i), "DISTINCT")) AndAlso
                                   IsKind(n, Kind.Word) AndAlso Integer.TryParse(_tokens(n).Text, count) Then
                                    limit = _tokens(n).Text
                                    t.Text = ""
                                    _tokens(n).Text = ""
                                End If
                        End Select
                End Select
            Next
            Text = String.Concat(_tokens.ConvertAll(Function(t) t.Text)) & If(limit Is Nothing, "", " LIMIT " & limit)
        End Sub

        ''' <summary>Date text in the forms the code sends, as ISO text; Nothing when it is no date.</summary>
        Public Shared Function ToIso(text As String) As String
            Dim d As Date
            If Date.TryParseExact(text.Trim(), DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return ToIso(d)
            Return Nothing
        End Function

        Public Shared Function ToIso(d As Date) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ' ---- the tokens -------------------------------------------------------------------------

        Private Shared Function Tokenize(s As String) As List(Of Token)
            Dim list As New List(Of Token)
            Dim i As Integer = 0
            While i < s.Length
                Dim c As Char = s(i)
                Dim j As Integer = i + 1
                Dim k As Kind = Kind.Symbol
                If IsBlank(c) Then
                    k = Kind.Space
                    While j < s.Length AndAlso IsBlank(s(j)) : j += 1 : End While
                ElseIf c = "'"c Then
                    k = Kind.Literal
                    Do
                        While j < s.Length AndAlso s(j) <> "'"c : j += 1 : End While
                        j += 1 ' past the closing quote; '' is a quote inside the text
                        If j < s.Length AndAlso s(j) = "'"c Then j += 1 Else Exit Do
                    Loop
                ElseIf c = "["c Then
                    k = Kind.Bracketed
                    j = s.IndexOf("]"c, i) + 1
                    If j = 0 Then j = s.Length
                ElseIf c = "#"c AndAlso s.IndexOf("#"c, j) > 0 Then
                    k = Kind.DateValue
                    j = s.IndexOf("#"c, j) + 1
                ElseIf c = "?"c Then
                    k = Kind.Placeholder
                ElseIf c = "@"c Then
                    k = Kind.Placeholder
                    While j < s.Length AndAlso IsWordChar(s(j)) : j += 1 : End While
                ElseIf IsWordChar(c) Then
                    k = Kind.Word
                    While j < s.Length AndAlso IsWordChar(s(j)) : j += 1 : End While
                ElseIf j < s.Length AndAlso Array.IndexOf(TwoCharSymbols, s.Substring(i, 2)) >= 0 Then
                    j += 1
                End If
                j = Math.Min(j, s.Length)
                list.Add(New Token With {.Kind = k, .Text = s.Substring(i, j - i)})
                i = j
            End While
            Return list
        End Function

        Private Shared Function IsBlank(c As Char) As Boolean
            Return c = " "c OrElse c = vbTab OrElse c = vbCr OrElse c = vbLf
        End Function

        ' as SQLite reads names: every character past ASCII belongs to a name (（）, ｶﾅ, ...)
        Private Shared Function IsWordChar(c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "$"c OrElse AscW(c) >= &H80
        End Function

        Private Shared Function Quote(s As String) As String
            Return "'" & s.Replace("'", "''") & "'"
        End Function

        Private Shared Function Unquote(s As String) As String
            Return s.Substring(1, Math.Max(0, s.Length - 2)).Replace("''", "'")
        End Function

        Private Function FirstWord() As String
            Dim i As Integer = NextToken(-1)
            Return If(IsKind(i, Kind.Word), _tokens(i).Text.ToUpperInvariant(), "")
        End Function

        ' the index of the next / previous token that is not blank; -1 when there is none
        Private Function NextToken(i As Integer) As Integer
            For j As Integer = i + 1 To _tokens.Count - 1
                If _tokens(j).Kind <> Kind.Space Then Return j
            Next
            Return -1
        End Function

        Private Function After(i As Integer) As Integer
            Return NextToken(i)
        End Function

        Private Function Before(i As Integer) As Integer
            For j As Integer = i - 1 To 0 Step -1
                If _tokens(j).Kind <> Kind.Space Then Return j
            Next
            Return -1
        End Function

        Private Function IsKind(i As Integer, k As Kind) As Boolean
            Return i >= 0 AndAlso _tokens(i).Kind = k
        End Function

        Private Function IsWord(i As Integer, word As String) As Boolean
            Return IsKind(i, Kind.Word) AndAlso _tokens(i).Text.Equals(word, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Function IsSymbol(i As Integer, symbol As String) As Boolean
            Return IsKind(i, Kind.Symbol) AndAlso _tokens(i).Text = symbol
        End Function

        Private Function IsName(i As Integer) As Boolean
            Return IsKind(i, Kind.Word) OrElse IsKind(i, Kind.Bracketed)
        End Function

        Private Function IsValue(i As Integer) As Boolean
            Return IsKind(i, Kind.Literal) OrElse IsKind(i, Kind.Placeholder)
        End Function

        Private Function NameAt(i As Integer) As String
            Return _tokens(i).Text.TrimStart("["c).TrimEnd("]"c)
        End Function

        ' ---- which values go to date columns ----------------------------------------------------

        ''' <summary>INSERT INTO t [(c1, c2, ...)] VALUES (v1, v2, ...): vN goes to cN, or to the
        ''' table's Nth column when there is no list.</summary>
        Private Sub MarkInsertValues()
            Dim i As Integer = 0
            While i >= 0 AndAlso Not IsWord(i, "INTO") : i = NextToken(i) : End While
            Dim table As Integer = NextToken(i)
            If Not IsName(table) Then Return
            Dim columns As List(Of String()) = _connection.Columns(NameAt(table))
            If columns Is Nothing Then Return
            Dim names As New List(Of String)
            i = NextToken(table)
            If IsSymbol(i, "(") Then
                For Each item As List(Of Integer) In Items(i)
                    names.Add(If(item.Count > 0 AndAlso IsName(item(item.Count - 1)), NameAt(item(item.Count - 1)), ""))
                Next
                i = NextToken(Closing(i))
            Else
                names = columns.ConvertAll(Function(c) c(0))
            End If
            If Not IsWord(i, "VALUES") Then Return
            i = NextToken(i)
            If Not IsSymbol(i, "(") Then Return
            Dim n As Integer = 0
            For Each item As List(Of Integer) In Items(i)
                If item.Count = 1 AndAlso IsValue(item(0)) AndAlso n < names.Count Then
                    Dim name As String = names(n)
                    _tokens(item(0)).ToDateColumn = columns.Exists(Function(c) c(0).Equals(name, StringComparison.OrdinalIgnoreCase) AndAlso IsDateType(c(1)))
                End If
                n += 1
            Next
        End Sub

        ''' <summary>The non-blank token indexes of each comma-separated item inside the parentheses
        ''' that open at index open.</summary>
        Private Function Items(open As Integer) As List(Of List(Of Integer))
            Dim result As New List(Of List(Of Integer)) From {New List(Of Integer)}
            Dim depth As Integer = 0
            Dim i As Integer = NextToken(open)
            While i >= 0
                If IsSymbol(i, "(") Then depth += 1
                If IsSymbol(i, ")") Then
                    If depth = 0 Then Exit While
                    depth -= 1
                End If
                If depth = 0 AndAlso IsSymbol(i, ",") Then
                    result.Add(New List(Of Integer))
                Else
                    result(result.Count - 1).Add(i)
                End If
                i = NextToken(i)
            End While
            Return result
        End Function

        Private Function Closing(open As Integer) As Integer
            Dim depth As Integer = 0
            For i As Integer = open To _tokens.Count - 1
                If IsSymbol(i, "(") Then depth += 1
                If IsSymbol(i, ")") Then depth -= 1
                If depth = 0 Then Return i
            Next
            Return _tokens.Count - 1
        End Function

        ''' <summary>col op value, value op col, col BETWEEN value AND value, with col a date column
        ''' of a table or view the statement names.</summary>
        Private Sub MarkComparisons()
            For i As Integer = 0 To _tokens.Count - 1
                If Not IsValue(i) OrElse _tokens(i).ToDateColumn Then Continue For
                Dim column As Integer = -1
                Dim b As Integer = Before(i), a As Integer = After(i)
                If IsComparison(b) AndAlso IsName(Before(b)) Then
                    column = Before(b)
                ElseIf IsComparison(a) AndAlso IsName(After(a)) Then
                    column = After(a)
                ElseIf IsWord(b, "BETWEEN") AndAlso IsName(Before(b)) Then
                    column = Before(b)
                ElseIf IsWord(b, "AND") AndAlso IsValue(Before(b)) AndAlso IsWord(Before(Before(b)), "BETWEEN") Then
                    column = Before(Before(Before(b)))
                End If
                If IsName(column) AndAlso DateColumns().Contains(NameAt(column)) Then _tokens(i).ToDateColumn = True
            Next
        End Sub

        Private Function IsComparison(i As Integer) As Boolean
            Return IsKind(i, Kind.Symbol) AndAlso Array.IndexOf(Comparisons, _tokens(i).Text) >= 0
        End Function

        ''' <summary>The date columns of every table and view the statement names.</summary>
        Private Function DateColumns() As HashSet(Of String)
            If _dateColumns Is Nothing Then
                _dateColumns = New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
                For i As Integer = 0 To _tokens.Count - 1
                    If Not IsName(i) Then Continue For
                    Dim columns As List(Of String()) = _connection.Columns(NameAt(i))
                    If columns Is Nothing Then Continue For
                    For Each c As String() In columns
                        If IsDateType(c(1)) Then _dateColumns.Add(c(0))
                    Next
                Next
            End If
            Return _dateColumns
        End Function

        Private Shared Function IsDateType(declared As String) As Boolean
            Dim t As String = declared.ToUpperInvariant()
            Return t.Contains("DATE") OrElse t.Contains("TIME")
        End Function

    End Class

End Namespace
