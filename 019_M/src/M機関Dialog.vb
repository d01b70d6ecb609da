''' <summary>
''' Shows every row of the M_機関 table, as ID and practitioner name, in a grid. The user picks one,
''' and its ID is stored in 検索結果CD. Loading uses the Cmd command and Rdr reader, and the reader is
''' closed before row numbering starts. A double-click on a row, or Enter, stores the current row's
''' first-column value and closes the dialog. Esc or the button closes it without setting that
''' value.
''' </summary>
Public Class M機関Dialog

    Private Sub Dialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim DGVデフォ = DataGridView.RowTemplate.DefaultCellStyle
        DGVデフォ.SelectionBackColor = 選択BackColor
        DGVデフォ.SelectionForeColor = 選択ForeColor

        ' The form is shown before the query, and DoEvents then lets the status text paint while
        ' rows load.
        Me.Show()

        Dim i As Integer = 0
        ToolStripStatusLabel.Text = "機関マスタ取得中..."
        Application.DoEvents()

        '機関マスタをDataGridViewに表示
        Cmd.CommandText = "SELECT 機関ID,施術者名 FROM [M_機関] ORDER BY 機関ID"
        Rdr = Cmd.ExecuteReader
        Dim iID As Integer = Rdr.GetOrdinal("機関ID")
        Dim iSGY As Integer = Rdr.GetOrdinal("施術者名")

        While Rdr.Read = True
            ' Inserting at the running count i keeps rows in 機関ID order.
            DataGridView.Rows.Insert(i, 1)
            DataGridView.Item(0, i).Value = Rdr.Item(iID)
            DataGridView.Item(1, i).Value = Rdr.Item(iSGY)
            i += 1
        End While
        Rdr.Close()
        ' Header numbers are display positions, not IDs, so the third row shows "3".
        For j As Integer = 0 To DataGridView.Rows.Count - 1
            DataGridView.Rows(j).HeaderCell.Value = (j + 1).ToString
        Next
        ToolStripStatusLabel.Text = "データ件数 " & i & "件"

    End Sub

    Private Sub Dialog_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape  'ESCキー
                '機関マスタ検索画面を閉じる
                Me.Close()
        End Select
    End Sub

    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        '機関マスタ検索画面を閉じる
        Me.Close()
    End Sub

    Private Sub DataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView.CellDoubleClick
        ' A RowIndex of -1 is a column-header double-click, which is used for sorting and must not
        ' pick a row.
        If e.RowIndex <> -1 Then
            If DataGridView.RowCount > 0 Then
                検索結果CD = DataGridView.CurrentRow.Cells(0).Value
                Me.Close()
            End If
        End If
    End Sub

    Private Sub DataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If DataGridView.RowCount > 0 Then
                    検索結果CD = DataGridView.CurrentRow.Cells(0).Value
                    Me.Close()
                End If
        End Select
    End Sub

    '2015/06/06　キーを押してソートしたらセルにフォーカスがなくなる→フォーカス振り直し
    Private Sub DataGridView_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView.Sorted
        ' Sorting moves rows, so the position numbers are rewritten and focus is put back on the
        ' first row.
        If DataGridView.Rows.Count <> 0 Then
            'ヘッダー付番
            For j As Integer = 0 To DataGridView.Rows.Count - 1
                DataGridView.Rows(j).HeaderCell.Value = (j + 1).ToString
            Next
            DataGridView.CurrentCell = DataGridView.Rows(0).Cells(1)
        End If
    End Sub

End Class
