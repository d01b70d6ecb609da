''' <summary>
''' Loads the welfare-number master once into the in-memory table sDTable, then lets the user narrow
''' it by a number prefix and a municipality substring and pick one row. Load fills sDTable and
''' calls リスト表示, and Enter on the form re-runs that filter against the same table without querying
''' again. Double-clicking a row or pressing Enter in the grid writes the chosen number to 検索結果CD
''' and closes the form, which empties and disposes sDTable.
''' </summary>
Public Class M福祉番号Dialog

    Private sDTable As New DataTable

    Private Sub Dialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Scale relative to a 96-based design size; for example, a height of 120 gives 1.25, so a
        ' 24-pixel row template becomes 30.
        Dim WW_Scale As Decimal = Me.AutoScaleDimensions.Height / 96

        With DataGridView
            '文字を小さくしたら、行が狭くなる対応
            .ColumnHeadersHeight = .ColumnHeadersHeight * WW_Scale
            .RowTemplate.Height = .RowTemplate.Height * WW_Scale
            '文字を小さくしたら、列へった対応
            .RowHeadersWidth = .RowHeadersWidth * WW_Scale
            For icol As Integer = 0 To .Columns.Count - 1
                .Columns(icol).Width = .Columns(icol).Width * WW_Scale
            Next
        End With

        Dim RTS As DataGridViewCellStyle = DataGridView.RowTemplate.DefaultCellStyle
        RTS.SelectionBackColor = 選択BackColor
        RTS.SelectionForeColor = 選択ForeColor

        ' The form is shown before the query so that it and the status text paint while Fill
        ' blocks.
        Me.Show()
        'イベント..............................
        AddHandler Sch_福祉番号.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_市町村名.Enter, AddressOf Sch_共通処理_Enter

        AddHandler Sch_福祉番号.KeyPress, AddressOf TextBox数値_KeyPress
        '.....................................

        '福祉番号マスタ取得
        ToolStripStatusLabel.Text = "福祉番号マスタ取得中..."
        Application.DoEvents()

        ' LEN is computed here so リスト表示 can sort by length; later filtering never queries again.
        Using DataAdapter As New OleDb.OleDbDataAdapter("SELECT 福祉番号,市町村名,LEN(福祉番号) AS 並び順用 FROM [M_福祉番号]", Cnn)
            DataAdapter.Fill(sDTable)
        End Using
        リスト表示()   'リスト表示


    End Sub

    Private Sub Dialog_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' When the grid is active, Enter is left to DataGridView_KeyDown to pick a row
                ' instead of re-filtering.
                If Me.ActiveControl.Name.ToString = "DataGridView" Then Exit Select
                リスト表示()   'リスト表示
            Case Keys.Escape
                '終了
                If Me.ActiveControl.Name = "Sch_福祉番号" Then
                    Me.Close()

                Else
                    Sch_福祉番号.Focus()
                End If
        End Select
    End Sub
    Private Sub Dialog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

        sDTable.Clear()
        sDTable.Dispose()
    End Sub

    ' ボタン操作イベント処理...........................
    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' リスト表示
    ''' </summary>
    ''' <remarks>絞り込み処理
    ''' </remarks>
    Private Sub リスト表示()
        If DataGridView.RowCount <> 0 Then DataGridView.Rows.Clear()

        DataGridView.Sort(DataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)   '昇順

        Application.DoEvents()
        Dim sfilter As String = ""
        '福祉番号
        If Not String.IsNullOrEmpty(Sch_福祉番号.Text.Trim) Then
            ' The number is a prefix match, so input 12 gives (福祉番号 LIKE '12%'); quotes are
            ' doubled to stay literal.
            sfilter &= "(福祉番号 LIKE '" & Replace(Sch_福祉番号.Text.Trim, "'", "''") & "%')"    'シングルコーテーション2つで「'」と判断！
        End If
        '市町村名
        If Not String.IsNullOrEmpty(Sch_市町村名.Text.Trim) Then
            If sfilter <> "" Then sfilter &= " AND "
            ' The municipality is a substring match; brackets, * and % are wrapped in [] so
            ' RowFilter treats them literally, and A%B becomes LIKE '%A[%]B%'. An empty filter
            ' shows every row.
            sfilter &= "(市町村名 LIKE '%" & System.Text.RegularExpressions.Regex.Replace(Replace(Sch_市町村名.Text.Trim, "'", "''"), "[\[\]*%]", "[$0]") & "%')"    'シングルコーテーション2つで「'」と判断！
        End If
        Dim iRow As Integer = 0
        Using dv As New DataView(sDTable)
            dv.RowFilter = sfilter
            ' Sorting by length first lists 9 before 10, which a plain string sort would reverse.
            dv.Sort = "並び順用,福祉番号"
            For Each DRV As DataRowView In dv

                ' iRow serves as both the insertion index and the result count shown below.
                DataGridView.Rows.Insert(iRow, 1)
                DataGridView(0, iRow).Value = DRV.Item("福祉番号").ToString
                DataGridView(1, iRow).Value = DRV.Item("市町村名").ToString

                iRow += 1
            Next
        End Using
        For i As Integer = 0 To DataGridView.Rows.Count - 1
            DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString    'ヘッダーに行番号（１から始まる）
        Next
        ToolStripStatusLabel.Text = "データ件数 " & iRow & "件"


        ' With results, focus moves to the grid so Enter picks at once; with none, the number text
        ' is selected for retyping.
        If iRow <> 0 Then
            DataGridView.Focus()
        Else
            Sch_福祉番号.Focus()
            Sch_福祉番号.SelectAll()
        End If

    End Sub

    Private Sub DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView.CellDoubleClick

        ' RowIndex -1 is the header row, so double-clicking a header selects nothing.
        If e.RowIndex <> -1 AndAlso DataGridView.RowCount > 0 Then


            検索結果CD = DataGridView.CurrentRow.Cells("福祉番号").Value
            Me.Close()
        End If

    End Sub

    Private Sub DataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter

                If DataGridView.RowCount > 0 Then

                    ' Marking the key handled stops the grid's own Enter handling.
                    e.Handled = True

                    検索結果CD = DataGridView.CurrentRow.Cells("福祉番号").Value
                    Me.Close()
                End If
        End Select
    End Sub


    'カラム見出しクリックで 行をソートしたら、行番号を振りなおす対応
    Private Sub DataGridView_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView.Sorted
        ' Sorting by a column header reorders rows, so header numbers are reassigned and the
        ' current cell is reset to the first row.
        If DataGridView.Rows.Count <> 0 Then
            For i As Integer = 0 To DataGridView.Rows.Count - 1
                DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString
            Next
            DataGridView.CurrentCell = DataGridView.Rows(0).Cells(1)
        End If
    End Sub

    'テキストボックスの全選択の共通処理................................................
    Private Sub Sch_共通処理_Enter(Sender As Object, e As EventArgs)
        ' Sender is typed Object, so Focus and SelectAll are resolved late at run time; selecting
        ' all lets typing replace the old text.
        Sender.Focus()
        Sender.SelectAll()
    End Sub

    'テキストボックスは、数値のみ入力の共通処理................................................
    Private Sub TextBox数値_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Only digits, control keys such as Backspace, and '-' pass through; every other typed
        ' character is discarded.
        If (Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False AndAlso e.KeyChar <> "-") Then
            e.Handled = True    '数値（半角）と制御キーとマイナス以外は無効
        End If
    End Sub
End Class
