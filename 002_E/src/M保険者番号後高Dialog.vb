' A lookup dialog reads the whole insurer-number master table into an in-memory DataTable once, at
' load, and then only filters that copy, so the database is not queried again while the form stays
' open. Pressing Enter outside the grid calls the list method, which builds a RowFilter from the
' four search boxes and refills the grid by hand. Double-clicking a row, or pressing Enter in the
' grid, writes that row's code to 検索結果CD and closes the form. The DataTable is cleared and
' disposed when the form closes.
Option Explicit On

Public Class M保険者番号後高Dialog
    '　******************************************************************
    '　機能：優先して検索する項目をリスト表示
    '　引数：なし
    '　戻値：なし
    '　******************************************************************

    Private sDTable As DataTable = New DataTable

    Private Sub Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ダイアログフォントサイズ可変対応
        Const DEFAULT_DPI As Single = 96.0F  '規定のDPI
        ' The scale is the form's AutoScaleDimensions height over 96. At 144 it is 1.5, so a
        ' 20-pixel row becomes 30. Column widths use the same Y factor.
        Dim dpiYScale As Decimal = CDec(Me.AutoScaleDimensions.Height / DEFAULT_DPI) 'Y方向の拡大率

        With DataGridView
            .ColumnHeadersHeight = CDec(.ColumnHeadersHeight) * dpiYScale    'ヘッダーの高さ
            .RowTemplate.Height = CDec(.RowTemplate.Height) * dpiYScale   '行の高さ
            .RowHeadersWidth = CDec(.RowHeadersWidth) * dpiYScale    '行ヘッダーの幅 
            For i As Integer = 0 To .Columns.Count - 1    '列幅
                .Columns(i).Width = CDec(.Columns(i).Width) * dpiYScale
            Next
        End With

        DataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = 選択BackColor
        DataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = 選択ForeColor

        ' The form is shown before the query so that the status text is visible while the master
        ' loads; DoEvents then repaints it.
        Me.Show()
        AddHandler Sch_保険者番号.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_保険者名.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_市町村名.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_所在地.Enter, AddressOf Sch_共通処理_Enter

        AddHandler Sch_保険者番号.KeyPress, AddressOf TextBox数値_KeyPress

        ToolStripStatusLabel.Text = "保険者番号マスタ取得中..."
        System.Windows.Forms.Application.DoEvents()

        'CodeDTable　全データ取得
        Using sDa As New OleDb.OleDbDataAdapter("SELECT 保険者番号,保険者名,市町村名,所在地,LEN(保険者番号) AS 並び順用 FROM [M_保険者番号（後期高齢者）]", Cnn)
            sDa.Fill(sDTable) '保険者番号マスタをDataTableに格納
        End Using

        リスト表示()

    End Sub
    Private Sub Dialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                'KeyPreviewがTrueの時、DataGridVewでのEnterキー入力に反応してしまい
                '2度処理が実行されるので、それを防ぐ
                If Me.ActiveControl.Name.ToString = "DataGridView" Then Exit Sub
                リスト表示()

            Case Keys.Escape
                ' Escape closes the form only from the number box. From any other control it first
                ' moves focus back there, so a second press closes.
                If Me.ActiveControl.Name = "Sch_保険者番号" Then
                    Me.Close()
                Else
                    Sch_保険者番号.Focus()
                End If
                Exit Sub
        End Select
    End Sub

    Private Sub Dialog_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        sDTable.Clear()
        sDTable.Dispose()
    End Sub


    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    Private Sub リスト表示()
        ' The grid is filled row by row rather than bound, so old rows must be removed before each
        ' refill.
        If DataGridView.RowCount <> 0 Then DataGridView.Rows.Clear()


        ' Sorting the emptied grid raises Sorted, which returns at once because no rows remain.
        DataGridView.Sort(DataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
        System.Windows.Forms.Application.DoEvents()

        Dim sFilter As String = ""
        If String.IsNullOrEmpty(Sch_保険者番号.Text.Trim) = False Then
            ' The number is matched as a prefix, so "13" finds "131234". The other three boxes
            ' below match anywhere in the text.
            sFilter = sFilter & "(保険者番号 LIKE '" & Replace(Sch_保険者番号.Text.Trim, "'", "''") & "%')"
        End If

        If String.IsNullOrEmpty(Sch_市町村名.Text.Trim) = False Then
            If sFilter <> "" Then sFilter = sFilter & " AND "
            ' Quotes are doubled for the filter literal, and [, ], * and % are wrapped in brackets
            ' so LIKE treats them as plain characters: "50%" becomes "50[%]".
            sFilter = sFilter & "(市町村名 LIKE '%" & System.Text.RegularExpressions.Regex.Replace(Replace(Sch_市町村名.Text.Trim, "'", "''"), "[\[\]*%]", "[$0]") & "%')"
        End If

        If String.IsNullOrEmpty(Sch_保険者名.Text.Trim) = False Then
            If sFilter <> "" Then sFilter = sFilter & " AND "
            sFilter = sFilter & "(保険者名 LIKE '%" & System.Text.RegularExpressions.Regex.Replace(Replace(Sch_保険者名.Text.Trim, "'", "''"), "[\[\]*%]", "[$0]") & "%')"
        End If

        If String.IsNullOrEmpty(Sch_所在地.Text.Trim) = False Then
            If sFilter <> "" Then sFilter = sFilter & " AND "
            sFilter = sFilter & "(所在地 LIKE '%" & System.Text.RegularExpressions.Regex.Replace(Replace(Sch_所在地.Text.Trim, "'", "''"), "[\[\]*%]", "[$0]") & "%')"
        End If


        Dim iCnt As Integer = 0

        Using sDv As New DataView(sDTable)
            ' With every box blank the filter is empty and every row is listed.
            sDv.RowFilter = sFilter
            sDv.Sort = "並び順用,保険者番号"
            For Each row As DataRowView In sDv
                DataGridView.Rows.Insert(iCnt, 1)
                DataGridView(0, iCnt).Value = row("保険者番号").ToString
                DataGridView(1, iCnt).Value = row("市町村名").ToString
                ' The common suffix is removed only from the displayed name.
                DataGridView(2, iCnt).Value = Replace(row("保険者名").ToString, "後期高齢者医療広域連合", "")
                DataGridView(3, iCnt).Value = row("所在地").ToString
                iCnt = iCnt + 1
            Next
        End Using

        ' Row headers show 1-based running numbers.
        For i As Integer = 0 To DataGridView.Rows.Count - 1
            DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString
        Next

        ToolStripStatusLabel.Text = "データ件数 " & iCnt & "件"

        ' Focus goes to the grid when rows are found; otherwise it returns to the number box, with
        ' its text selected for retyping.
        If iCnt <> 0 Then
            DataGridView.Focus()
        Else
            Sch_保険者番号.Focus()
            Sch_保険者番号.SelectAll()
        End If
    End Sub

    Private Sub DataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView.CellDoubleClick
        ' A RowIndex of -1 means a header was double-clicked, so no row is chosen.
        If e.RowIndex = -1 Then Exit Sub
        If DataGridView.RowCount <= 0 Then Exit Sub

        検索結果CD = DataGridView.CurrentRow.Cells("保険者番号").Value
        Me.Close()
    End Sub

    Private Sub DataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView.KeyDown
        Select Case e.KeyCode

            Case Keys.Enter
                If DataGridView.RowCount <= 0 Then Exit Sub

                ' Marking the key handled keeps the grid's own Enter handling from acting on this
                ' key.
                e.Handled = True
                検索結果CD = DataGridView.CurrentRow.Cells("保険者番号").Value
                Me.Close()
        End Select
    End Sub

    Private Sub DataGridView_Sorted(sender As Object, e As EventArgs) Handles DataGridView.Sorted
        If DataGridView.Rows.Count = 0 Then Exit Sub

        For i As Integer = 0 To DataGridView.Rows.Count - 1
            DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString
        Next

        ' After a header sort, the current cell is reset to the top row.
        DataGridView.CurrentCell = DataGridView.Rows(0).Cells(1)

    End Sub


    Private Sub Sch_共通処理_Enter(Sender As Object, e As EventArgs)
        'フォーカス取得時　全選択状態にする
        Sender.SelectAll()
    End Sub

    Private Sub TextBox数値_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' Digits, control keys such as Backspace, and the hyphen pass; every other typed character
        ' is cancelled.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> "-"c Then
            e.Handled = True '入力キャンセル
        End If
    End Sub
End Class
