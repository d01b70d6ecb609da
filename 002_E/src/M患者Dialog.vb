' A patient search dialog: on load it scales the grid once by the DPI ratio, fills the
' insurance-type combo from M_保険種別, then rebuilds the list while keeping the previous cursor,
' scroll and sort. リスト表示 builds a WHERE clause from the filled search fields, reads matching
' Q_患者検索画面 rows for M機関ID into the grid through the shared Cmd and Rdr, numbers the row headers
' and moves focus. Enter in a search field or F11 reruns the search sorted by column 1 ascending.
' Double-click or Enter on a grid row stores its 患者ID in 検索結果CD and closes with OK.
Option Explicit On

Public Class M患者Dialog
    '内部変数
    Private g_swLoaded As Boolean = False '初期ロードしていない

    Private Sub Dialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'フォームロード処理

        'AutoScaleMode DPI設定にしないと使えない
        If (g_swLoaded = False) Then
            Dim nRatio_H As Decimal

            ' The ratio is the design-time scale height over 96, so a 120 setting gives 1.25 and a
            ' 100-pixel column becomes 125; at 96 nothing changes.
            nRatio_H = Me.AutoScaleDimensions.Height / 96

            With DataGridView
                .ColumnHeadersHeight = Decimal.Multiply(.ColumnHeadersHeight, nRatio_H)     'ヘッダー部の高さ
                .RowTemplate.Height = Decimal.Multiply(.RowTemplate.Height, nRatio_H)       '通常の高さ
                .RowHeadersWidth = Decimal.Multiply(.RowHeadersWidth, nRatio_H)      '左ヘッダーの幅(行数表示の幅)
                For nCol As Integer = 0 To .Columns.Count - 1
                    ' Widths use the height ratio too, so rows and columns grow by the same
                    ' factor.
                    .Columns.Item(nCol).Width = Decimal.Multiply(.Columns.Item(nCol).Width, nRatio_H)    '各列の幅
                Next
            End With

            ' Set only after scaling, so a later Load does not multiply the sizes again.
            g_swLoaded = True
        End If

        With DataGridView.RowTemplate.DefaultCellStyle
            .SelectionBackColor = 選択BackColor
            .SelectionForeColor = 選択ForeColor
        End With

        ' The shared Enter handler selects all text, but only for TextBox controls.
        AddHandler Sch_患者名.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_フリガナ.Enter, AddressOf Sch_共通処理_Enter

        AddHandler Sch_住所.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_施術.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_保険種別.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_患者ID.Enter, AddressOf Sch_共通処理_Enter

        AddHandler Sch_患者名.Leave, AddressOf Sch_共通処理_Leave
        AddHandler Sch_フリガナ.Leave, AddressOf Sch_共通処理_Leave

        AddHandler Sch_住所.Leave, AddressOf Sch_共通処理_Leave
        AddHandler Sch_施術.Leave, AddressOf Sch_共通処理_Leave
        AddHandler Sch_保険種別.Leave, AddressOf Sch_共通処理_Leave
        AddHandler Sch_患者ID.Leave, AddressOf Sch_共通処理_Leave

        ' Only the ID field filters keys, keeping its input close to a number for the TryParse in
        ' リスト表示.
        AddHandler Sch_患者ID.KeyPress, AddressOf TextBox数値_KeyPress

        ToolStripStatusLabel.Text = "各種マスタ情報 取得中..."
        ' DoEvents lets the status text paint before the queries below hold the UI thread.
        Application.DoEvents()

        Dim nRow As Integer
        Dim nSel_col As Integer
        Dim nSort_col As DataGridViewColumn
        Dim nSort_Order As Integer

        Sch_保険種別.Items.Clear()
        '保険種別名Comboセット
        Cmd.CommandText = "SELECT 保険種別名 FROM [M_保険種別] ORDER BY 保険種別ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader
        Do While Rdr.Read
            Sch_保険種別.Items.Add(Rdr("保険種別名").ToString)
        Loop

        ' The reader is closed before リスト表示 runs its own ExecuteReader on the same Cmd and Rdr.
        Rdr.Close()

        'リスト表示
        nRow = 0
        nSel_col = 0
        ' Defaults for an empty grid: row 0, sort on column 1, order 0 (ascending).
        nSort_col = DataGridView.Columns(1)
        nSort_Order = 0
        With DataGridView
            If .RowCount > 0 Then
                '現在の値をセット
                nRow = .CurrentRow.Index                        'カーソル行
                ' Despite its name, nSel_col holds the first displayed row index.
                nSel_col = .FirstDisplayedScrollingRowIndex     'スクロール領域
                nSort_col = .SortedColumn                       'ソート列
                ' 0 and 1 line up with ListSortDirection Ascending and Descending, which Sort
                ' receives below.
                nSort_Order = IIf(.SortOrder = System.Windows.Forms.SortOrder.Ascending, 0, 1)
            End If
        End With
        リスト表示()

        With DataGridView
            ' Sorting raises DataGridView_Sorted, which renumbers headers and moves to row 0; the
            ' restore below then overrides that cursor.
            .Sort(.Columns(nSort_col.Index), nSort_Order)
            If .RowCount > 0 Then
                'カーソル位置 復元
                If .RowCount <= nRow Then
                    ' Clamp when the new list is shorter: a saved row 10 with 4 rows left becomes
                    ' row 3.
                    nRow = .RowCount - 1
                End If
                'スクロール位置 復元
                If nSel_col >= 0 Then
                    .FirstDisplayedScrollingRowIndex = nSel_col
                End If
                .CurrentCell = .Rows.Item(nRow).Cells(0)        '患者名
            End If
        End With
    End Sub

    Private Sub Dialog_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        'キー入力後　処理

        Select Case e.KeyCode
            Case Keys.Enter             '(エンター)
                ' Enter inside the grid is left to DataGridView_KeyDown, which picks the row.
                If Me.ActiveControl.Name.ToString = "DataGridView" Then
                    '無処理
                Else
                    リスト表示()
                    With DataGridView
                        ' A fresh search always starts sorted by column 1 ascending with the
                        ' cursor on the first row.
                        .Sort(.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
                        If .RowCount > 0 Then
                            .CurrentCell = .Rows.Item(0).Cells(0)        '患者名
                        End If
                    End With
                End If
            Case Keys.F11               '条件クリア
                Btn_F11.PerformClick()
            Case Keys.Escape
                ' Escape closes only from the name field; elsewhere it first returns focus there,
                ' so a second press closes.
                If Me.ActiveControl.Name = "Sch_患者名" Then
                    '非表示
                    Me.DialogResult = DialogResult.Cancel
                Else
                    Sch_患者名.Focus()
                End If
            Case Else
        End Select
    End Sub

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        <System.Security.Permissions.SecurityPermission(System.Security.Permissions.SecurityAction.Demand, Flags:=System.Security.Permissions.SecurityPermissionFlag.UnmanagedCode)>
        Get
            Dim Param As CreateParams = MyBase.CreateParams
            ' &H200 is the CS_NOCLOSE class style, which disables the close box. The dialog is
            ' left by its DialogResult, which hides it without disposing it, and keeps its filters.
            Param.ClassStyle = Param.ClassStyle Or &H200
            Return Param
        End Get
    End Property
    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        '非表示
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub Btn_F11_Click(sender As Object, e As EventArgs) Handles Btn_F11.Click
        '画面クリア

        '条件クリア
        Sch_患者名.Text = ""
        Sch_フリガナ.Text = ""
        Sch_住所.Text = ""
        ' Index -1 clears the combo, which makes リスト表示 skip that condition.
        Sch_施術.SelectedIndex = -1
        Sch_保険種別.SelectedIndex = -1
        Sch_患者ID.Text = ""

        'リスト表示
        リスト表示()
        With DataGridView
            .Sort(.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
            If .RowCount > 0 Then
                .CurrentCell = .Rows.Item(0).Cells(0)        '患者名
            End If
        End With
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from the search fields; each field adds an AND condition only when it has
    ''' a value, so empty fields mean no filter.
    ''' </summary>
    Private Sub リスト表示()
        Dim str_Add_Where As String = ""

        'データグリッドクリア
        If DataGridView.RowCount <> 0 Then DataGridView.Rows.Clear()

        Application.DoEvents()

        '条件
        If (Not String.IsNullOrEmpty(Sch_患者ID.Text.Trim())) Then
            '患者ID条件 入り
            Dim nID As Integer
            If Integer.TryParse(Sch_患者ID.Text.Trim, nID) Then
                ' The ID is matched as a zero-padded 4-digit string: "12" becomes '0012'.
                str_Add_Where = str_Add_Where & " AND (患者ID='" & String.Format("{0:D4}", nID) & "')"
            Else
                ' Not a number (e.g. a lone minus sign), so no 4-digit ID can match.
                str_Add_Where = str_Add_Where & " AND (1=0)"
            End If
        End If

        If (Not String.IsNullOrEmpty(Sch_患者名.Text.Trim())) Then
            '患者名条件 入り
            str_Add_Where = str_Add_Where & " AND (患者名 LIKE '%" & Replace(Sch_患者名.Text.Trim, "'", "''") & "%')"
        End If

        If (Not String.IsNullOrEmpty(Sch_フリガナ.Text.Trim())) Then
            'ﾌﾘｶﾞﾅ条件 入り
            str_Add_Where = str_Add_Where & " AND ([ﾌﾘｶﾞﾅ] LIKE '%" & Replace(Sch_フリガナ.Text.Trim, "'", "''") & "%')"
        End If

        If (Not String.IsNullOrEmpty(Sch_住所.Text.Trim())) Then
            '住所条件 入り
            str_Add_Where = str_Add_Where & " AND (住所名 LIKE '%" & Replace(Sch_住所.Text.Trim, "'", "''") & "%')"
        End If

        If (Sch_施術.SelectedIndex >= 0) Then
            '施術条件 入り 機能スタート時 非連動時は必ず ===0 する！ NULL値があり！
            str_Add_Where = str_Add_Where & " AND (施術種別=" & Sch_施術.SelectedIndex & ")"
        End If

        If (Sch_保険種別.SelectedIndex >= 0) Then
            '保険種別条件 入り 機能スタート時 非連動時は必ず ===0 する！ NULL値があり！
            str_Add_Where = str_Add_Where & " AND (保険種別名='" & Replace(Sch_保険種別.SelectedItem.ToString, "'", "''") & "')"
        End If

        Dim nRow As Integer

        'カウントクリア
        nRow = 0

        ' The 機関ID condition is always present, which is why every added condition begins with
        ' AND.
        Cmd.CommandText = "SELECT * FROM [Q_患者検索画面] WHERE (機関ID=" & M機関ID & ")" & str_Add_Where & " ORDER BY ﾌﾘｶﾞﾅ,患者名,患者ID"
        Rdr = Cmd.ExecuteReader
        With DataGridView
            Try
            Do While Rdr.Read
                ' Rows are inserted in read order, so the grid first follows the ORDER BY until a
                ' sort is applied.
                .Rows.Insert(nRow, 1)

                '患者名
                .Item(0, nRow).Value = Rdr("患者名").ToString
                'ﾌﾘｶﾞﾅ
                .Item(1, nRow).Value = Rdr("ﾌﾘｶﾞﾅ").ToString
                '住所
                .Item(2, nRow).Value = Rdr("住所名").ToString
                '施術種別
                .Item(3, nRow).Value = If(IsDBNull(Rdr("施術種別")), "", IIf(Rdr("施術種別") = 0, "マ", "鍼"))
                '保険種別
                .Item(4, nRow).Value = Rdr("保険種別名").ToString
                '患者ID
                .Item(5, nRow).Value = String.Format("{0:D4}", Rdr("患者ID"))

                nRow = nRow + 1
            Loop
            Finally
            ' Finally closes the reader even if filling a cell throws, so Cmd can run again.
            Rdr.Close()
            End Try

            For i As Integer = 0 To .Rows.Count - 1
                ' Row headers show 1-based numbers: the third row reads "3".
                .Rows(i).HeaderCell.Value = (i + 1).ToString
            Next
        End With

        ToolStripStatusLabel.Text = "データ件数 " & nRow & "件"

        ' With hits focus goes to the grid; with none it returns to the name field with its text
        ' selected for retyping.
        If nRow <> 0 Then
            DataGridView.Focus()
        Else
            Sch_患者名.Focus()
            Sch_患者名.SelectAll()
        End If
    End Sub

    Private Sub DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView.CellDoubleClick
        'グリッドヘッダー行以外

        With DataGridView
            ' RowIndex -1 is the header row, so double-clicking a header only sorts.
            If e.RowIndex <> -1 AndAlso .RowCount > 0 Then
                '戻し変数
                検索結果CD = .CurrentRow.Cells("患者ID").Value

                Me.DialogResult = DialogResult.OK
            End If
        End With
    End Sub

    Private Sub DataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView.KeyDown
        'データグリッド キー入力イベント

        Select Case e.KeyCode
            Case Keys.Enter
                With DataGridView
                    If .RowCount > 0 Then
                        ' Handled stops the grid from moving down a row before the dialog closes.
                        e.Handled = True

                        '確定
                        検索結果CD = .CurrentRow.Cells("患者ID").Value
                        Me.DialogResult = DialogResult.OK
                    End If
                End With
            Case Else
        End Select
    End Sub

    Private Sub DataGridView_Sorted(sender As Object, e As EventArgs) Handles DataGridView.Sorted
        '並び替え後
        If DataGridView.Rows.Count = 0 Then
            '行数が0件の場合

        Else
            '行数が1件以上の場合
            For i As Integer = 0 To DataGridView.Rows.Count - 1
                DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString
            Next
            ' Any sort, whether clicked or from code, renumbers headers and puts the cursor on row
            ' 0, column 1.
            DataGridView.CurrentCell = DataGridView.Rows(0).Cells(1)        'フリガナ
        End If
    End Sub

    Private Sub Sch_施術_KeyDown(Sender As Object, e As KeyEventArgs) Handles Sch_施術.KeyDown, Sch_保険種別.KeyDown
        'Combo キー入力時
        Select Case e.KeyCode
            Case Keys.Delete    'DeleteKey消去
                ' Sender is late-bound, so one handler clears either combo.
                Sender.SelectedIndex = -1
            Case Else
        End Select
    End Sub


    Private Sub Sch_共通処理_Enter(Sender As Object, e As EventArgs)
        '汎用 フォーカス取得時処理

        '入力コントロール部に制御するデータのみとする！！！
        Select Case Sender.GetType
            Case GetType(TextBox)                   'テキスト
                ' The type check is an exact match, so only plain TextBox controls get SelectAll.
                Sender.SelectAll()
            Case Else
        End Select
    End Sub

    Private Sub Sch_共通処理_Leave(sender As Object, e As EventArgs)
        '汎用 フォーカス喪失後処理

    End Sub

    Private Sub TextBox数値_KeyPress(sender As Object, e As KeyPressEventArgs)
        '数値テキスト 入力値判定
        If Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse e.KeyChar = "-"c Then
            '0～9と、バックスペースキー、マイナス　以外の時は、イベントをキャンセルする
        Else
            e.Handled = True
        End If

    End Sub


End Class
