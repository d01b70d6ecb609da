''' <summary>
''' A search dialog that reads the 医師ID, 医師名, ﾌﾘｶﾞﾅ and 病院名 columns of M_医師 from the database once,
''' into sDTable, when it loads. Each later search filters that in-memory table and does not query
''' the database again. Load scales the grid for DPI, shows the form, wires the search-box handlers,
''' fills sDTable and then calls リスト表示 for the first listing. リスト表示 turns the filled search boxes
''' into a DataView row filter, rebuilds the grid rows and sets where focus goes. Double-clicking a
''' row, or pressing Enter in the grid, stores that row's 医師ID cell in 検索結果CD and closes the form,
''' and closing clears and disposes sDTable.
''' </summary>
Public Class M同意医師Dialog

    Dim sDTable As New DataTable

    Private Sub Dialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'DPI対応
        Dim scale As Decimal = Me.AutoScaleDimensions.Height / 96
        With DataGridView
            .ColumnHeadersHeight = .ColumnHeadersHeight * scale
            .RowTemplate.Height = .RowTemplate.Height * scale
            .RowHeadersWidth = .RowHeadersWidth * scale
            For rw2 As Integer = 0 To .Columns.Count - 1
                .Columns(rw2).Width = .Columns(rw2).Width * scale
            Next
        End With

        With DataGridView.RowTemplate.DefaultCellStyle
            .SelectionBackColor = 選択BackColor
            .SelectionForeColor = 選択ForeColor
        End With

        ' The form is shown before the fill, so that the status label and the DoEvents call can
        ' paint the loading message while the blocking query runs.
        Me.Show()

        AddHandler Sch_医師名.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_フリガナ.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_病院名.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_医師ID.Enter, AddressOf Sch_共通処理_Enter
        ' The ID box also filters its keystrokes, so only digits, control keys and '-' can be
        ' typed.
        AddHandler Sch_医師ID.KeyPress, AddressOf TextBox数値_KeyPress

        'マスタ参照
        ToolStripStatusLabel.Text = "同意医師マスタ取得中..."
        Application.DoEvents()
        Using DBAdapter As New OleDb.OleDbDataAdapter("SELECT 医師ID,医師名,ﾌﾘｶﾞﾅ,病院名" & " FROM [M_医師] ORDER BY 医師ID", Cnn)
            DBAdapter.Fill(sDTable)
        End Using
        リスト表示()

    End Sub

    Private Sub Dialog_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter
                ' When the grid has focus, Enter is left to the grid's KeyDown handler, which
                ' picks the row, so the list is not rebuilt under it.
                If Me.ActiveControl.Name.ToString = "DataGridView" Then
                    Exit Sub
                Else
                    リスト表示()
                End If

            Case Keys.Escape
                ' Escape closes the form only from the name box. From any other control it first
                ' moves focus there, so a second press closes.
                If Me.ActiveControl.Name = "Sch_医師名" Then
                    Me.Close()
                Else
                    Sch_医師名.Focus()
                End If

        End Select

    End Sub

    Private Sub Dialog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        sDTable.Clear()
        sDTable.Dispose()
    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click

        Me.Close()
    End Sub


    Private Sub リスト表示()
        Dim i As Integer

        If DataGridView.RowCount = 0 Then

        Else
            DataGridView.Rows.Clear()
        End If

        ' If this sort raises Sorted, that handler returns at once because the rows were just
        ' cleared.
        DataGridView.Sort(DataGridView.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        Application.DoEvents()

        Dim myFind As String

        myFind = ""

        ' Typing "007" gives "(医師ID=7)". Text that passes the key filter but does not parse, such
        ' as "1-", gives "(1=0)", which matches no row.
        If String.IsNullOrEmpty(Sch_医師ID.Text.Trim) = False Then
            Dim id As Integer
            If Integer.TryParse(Sch_医師ID.Text, id) Then
                myFind = myFind & "(医師ID=" & id & ")"
            Else
                myFind = myFind & "(1=0)"
            End If
        End If

        If String.IsNullOrEmpty(Sch_医師名.Text.Trim) = False Then
            If myFind <> "" Then
                myFind = myFind & " AND "
            End If
            ' Doubling single quotes keeps the typed text inside the LIKE literal, and [ ] * % are
            ' bracketed so they match themselves. Filled boxes
            ' are joined with AND. If every box is empty, the filter is empty and all rows show.
            myFind = myFind & "(医師名 LIKE '%" & System.Text.RegularExpressions.Regex.Replace(Replace(Sch_医師名.Text.Trim, "'", "''"), "[\[\]*%]", "[$0]") & "%')"
        End If

        If String.IsNullOrEmpty(Sch_フリガナ.Text.Trim) = False Then
            If myFind <> "" Then
                myFind = myFind & " AND "
            End If
            myFind = myFind & "([ﾌﾘｶﾞﾅ] LIKE '%" & System.Text.RegularExpressions.Regex.Replace(Replace(Sch_フリガナ.Text.Trim, "'", "''"), "[\[\]*%]", "[$0]") & "%')"
        End If

        If String.IsNullOrEmpty(Sch_病院名.Text.Trim) = False Then
            If myFind <> "" Then
                myFind = myFind & " AND "
            End If
            myFind = myFind & "([病院名] LIKE '%" & System.Text.RegularExpressions.Regex.Replace(Replace(Sch_病院名.Text.Trim, "'", "''"), "[\[\]*%]", "[$0]") & "%')"
        End If

        i = 0

        ' Rows are inserted at i in view order, so the grid follows the view's sort by ﾌﾘｶﾞﾅ, then
        ' 医師名, then 医師ID.
        Using dv As New DataView(sDTable)

            dv.RowFilter = myFind
            dv.Sort = ("ﾌﾘｶﾞﾅ,医師名,医師ID")

            For Each dt As DataRowView In dv

                DataGridView.Rows.Insert(i, 1)
                DataGridView.Item(0, i).Value = dt("医師名").ToString
                DataGridView.Item(1, i).Value = dt("ﾌﾘｶﾞﾅ").ToString
                DataGridView.Item(2, i).Value = dt("病院名").ToString
                ' D3 pads the ID to at least three digits, so 7 shows as "007" while 1234 stays
                ' "1234".
                DataGridView.Item(3, i).Value = String.Format("{0:D3}", dt("医師ID"))

                i = i + 1

            Next

        End Using

        '行ヘッダに番号を設定
        For rw As Integer = 0 To DataGridView.Rows.Count - 1
            DataGridView.Rows(rw).HeaderCell.Value = (rw + 1).ToString
        Next

        ' After the loop, i equals the number of rows that matched the filter.
        ToolStripStatusLabel.Text = "データ件数 " & i & "件"

        ' With results, focus goes to the grid so that Enter picks a row. With none, the name text
        ' is selected so it can be retyped.
        If i <> 0 Then
            DataGridView.Focus()

        Else
            Sch_医師名.Focus()
            Sch_医師名.SelectAll()
        End If
    End Sub

    Private Sub DataGridView_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView.CellDoubleClick

        ' A double-click on the column header gives RowIndex -1 and must not select anything.
        If e.RowIndex = -1 Then Exit Sub

        If DataGridView.RowCount > 0 Then
            検索結果CD = DataGridView.CurrentRow.Cells("医師ID").Value
            Me.Close()
        End If
    End Sub

    Private Sub DataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter

                If DataGridView.RowCount > 0 Then
                    ' Marking the key handled stops the grid from moving to the next row on Enter
                    ' before the value is read.
                    e.Handled = True
                    検索結果CD = DataGridView.CurrentRow.Cells("医師ID").Value
                    Me.Close()
                End If
        End Select
    End Sub

    '---------------------------------------------------------------
    '   行ヘッダに番号を設定（検索後）
    '---------------------------------------------------------------
    Private Sub DataGridView_Sorted(sender As Object, e As EventArgs) Handles DataGridView.Sorted

        If DataGridView.Rows.Count = 0 Then Exit Sub

        ' Numbering is redone after a header-click sort, so the headers run 1..n in the new order.
        For i As Integer = 0 To DataGridView.Rows.Count - 1
            DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString
        Next
        ' The current cell returns to the first row, so Enter picks the top result of the new
        ' order.
        DataGridView.CurrentCell = DataGridView.Rows(0).Cells(0)

    End Sub

    '----------------------------------------------------
    'テキスト編集（エンター押下、フォーカス・テキスト全選択）
    '----------------------------------------------------
    Private Sub Sch_共通処理_Enter(Sender As Object, e As EventArgs)

        ' SelectAll is called late-bound on the Object sender, so any control wired to this
        ' handler must have a SelectAll method.
        Sender.SelectAll()

    End Sub
    '-----------------------------------------------------------------
    'テキストボックス数値入力限定用　：0～9、BackSpace、負数(-)のみ入力許可()
    '-----------------------------------------------------------------
    Private Sub TextBox数値_KeyPress(sender As Object, e As KeyPressEventArgs)
        ' The minus sign is accepted at any position, so invalid IDs can still reach リスト表示, where
        ' TryParse rejects them.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> "-"c Then
            e.Handled = True
        End If

    End Sub

End Class
