' A postal-code lookup dialog: the user types parts of a postal code, address or reading, presses
' Enter, and matching rows from M_郵便番号 fill the grid, capped at 1000. Choosing a row by
' double-click or Enter copies its code, address and reading into 検索結果CD, 検索結果名 and 検索結果名ｶﾅ and
' closes the dialog. The query runs through the shared CmdZ command and Rdr reader.
Imports System.Data.OleDb
Imports System.ComponentModel

Public Class M郵便番号Dialog

    Private Sub Dialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Scales designer pixel sizes to the current DPI. For example, a height of 120 gives 1.25,
        ' so a 24-pixel row becomes 30.
        Dim DPIRatio As Decimal = Me.AutoScaleDimensions.Height / 96

        With Me.DataGridView
            .ColumnHeadersHeight = .ColumnHeadersHeight * DPIRatio
            .RowTemplate.Height = .RowTemplate.Height * DPIRatio
            .RowHeadersWidth = .RowHeadersWidth * DPIRatio

            'ｶﾗﾑ幅の設定
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Width = .Columns(i).Width * DPIRatio
            Next
        End With

        Dim styleNyuu As DataGridViewCellStyle = DataGridView.RowTemplate.DefaultCellStyle
        styleNyuu.SelectionBackColor = 選択BackColor
        styleNyuu.SelectionForeColor = 選択ForeColor

        Me.Show()
        ' All three search boxes share one Enter handler that selects their whole text, so typing
        ' replaces the previous criterion.
        AddHandler Sch_郵便番号.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_フリガナ.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_住所.Enter, AddressOf Sch_共通処理_Enter

        ToolStripStatusLabel.Text = ""
    End Sub

    Private Sub Dialog_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter inside the grid is left to the grid's own KeyDown, which picks a row, so
                ' the search is not rerun here.
                If Me.ActiveControl.Name.ToString = "DataGridView" Then
                    Exit Sub
                End If
                リスト表示()

            Case Keys.Escape
                ' A first Escape returns focus to the postal-code box, and a second Escape from
                ' there closes the dialog.
                If Me.ActiveControl.Name = "Sch_郵便番号" Then
                    Me.Close()
                Else
                    Sch_郵便番号.Focus()
                End If
        End Select
    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    Private Sub リスト表示()

        'Gridのｶﾗﾑを削除
        If DataGridView.RowCount <> 0 Then

            DataGridView.Rows().Clear()
        End If
        ' Sorting the now-empty grid resets it to column 0 ascending; the Sorted handler does
        ' nothing while there are no rows.
        DataGridView.Sort(DataGridView.Columns(0), ListSortDirection.Ascending)

        System.Windows.Forms.Application.DoEvents()

        Dim Str条件 As String = ""

        ' Each filled box adds a substring LIKE test, joined with AND, and single quotes are
        ' doubled. For example, "12" gives (郵便番号 LIKE '%12%').
        If Not String.IsNullOrEmpty(Sch_郵便番号.Text.Trim) Then
            Str条件 = "(郵便番号 LIKE '%" & Replace(Sch_郵便番号.Text.Trim, "'", "''") & "%')"
        End If
        If Not String.IsNullOrEmpty(Sch_住所.Text.Trim) Then
            If Str条件 <> "" Then
                Str条件 &= " AND "
            End If
            Str条件 &= "(住所 LIKE '%" & Replace(Sch_住所.Text.Trim, "'", "''") & "%')"
        End If
        If Not String.IsNullOrEmpty(Sch_フリガナ.Text.Trim) Then
            If Str条件 <> "" Then
                Str条件 &= " AND "
            End If
            Str条件 &= "([住所ﾌﾘｶﾞﾅ] LIKE '%" & Replace(Sch_フリガナ.Text.Trim, "'", "''") & "%')"
        End If
        ' With all three boxes blank, no query is sent.
        If String.IsNullOrEmpty(Str条件) Then
            MessageBox.Show("検索条件を指定して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Sch_郵便番号.Focus()
            Exit Sub
        End If

        Dim cnt As Integer = 0
        ToolStripStatusLabel.Text = "郵便番号マスタ取得中..."
        System.Windows.Forms.Application.DoEvents()

        CmdZ.CommandText = "SELECT * FROM [M_郵便番号] WHERE " & Str条件 & "ORDER BY 郵便番号"
        Rdr = CmdZ.ExecuteReader()
        While Rdr.Read
            ' The check runs before each insert, so exactly 1000 matches show no message; the
            ' warning appears only when a 1001st row exists.
            If cnt >= 1000 Then
                MessageBox.Show("検索結果が1000件を超えた為、表示を中断します。" & vbCrLf &
                                "検索条件を絞り込んで下さい。", "検索中断", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit While
            End If
            ' Inserting at index cnt appends rows in reader order, which is already sorted by
            ' postal code.
            DataGridView.Rows.Insert(cnt, 1)
            DataGridView(0, cnt).Value = Rdr.Item("郵便番号").ToString
            DataGridView(1, cnt).Value = Rdr.Item("住所").ToString
            DataGridView(2, cnt).Value = Rdr.Item("住所ﾌﾘｶﾞﾅ").ToString
            cnt += 1
        End While
        ' The reader is closed so the shared command can run again.
        Rdr.Close()
        '行ﾍｯﾀﾞにNoを表示する
        Dim idx As Integer
        For idx = 0 To DataGridView.Rows.Count - 1
            DataGridView.Rows(idx).HeaderCell.Value = (idx + 1).ToString
        Next

        ToolStripStatusLabel.Text = "データ件数 " & cnt & "件"

        ' With results, focus goes to the grid for picking; with none, the postal-code text is
        ' selected for retyping.
        If cnt <> 0 Then
            'ｶｰｿﾙ移動
            DataGridView.Focus()
        Else
            Sch_郵便番号.Focus()
            Sch_郵便番号.SelectAll()
        End If
    End Sub

    'DoubleClick(ﾀﾞﾌﾞﾙｸﾘｯｸ)時に発生
    Private Sub DataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView.CellDoubleClick
        ' A RowIndex of -1 means a header was double-clicked, which selects nothing.
        If e.RowIndex = -1 Then
            Exit Sub
        End If
        With Me.DataGridView
            If .RowCount > 0 Then
                検索結果CD = CStr(.CurrentRow.Cells("郵便番号").Value)
                検索結果名 = CStr(.CurrentRow.Cells("住所").Value)
                検索結果名ｶﾅ = CStr(.CurrentRow.Cells("フリガナ").Value)
                Me.Close()
            End If
        End With
    End Sub
    'KeyDown(ｷｰｲﾍﾞﾝﾄ)時に発生
    Private Sub DataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If Me.DataGridView.RowCount > 0 Then
                    ' Handled stops the grid's default move to the next row, so the highlighted
                    ' row is the one returned.
                    e.Handled = True
                    検索結果CD = CStr(Me.DataGridView.CurrentRow.Cells("郵便番号").Value)
                    検索結果名 = CStr(Me.DataGridView.CurrentRow.Cells("住所").Value)
                    検索結果名ｶﾅ = CStr(Me.DataGridView.CurrentRow.Cells("フリガナ").Value)
                    Me.Close()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' After the user sorts a column, row numbers are rewritten in display order and the cursor
    ''' goes to the first row.
    ''' </summary>
    Private Sub DataGridView_Sorted(sender As Object, e As EventArgs) Handles DataGridView.Sorted

        If Me.DataGridView.Rows.Count = 0 Then
        Else
            '行番号を表示する
            For i As Integer = 0 To Me.DataGridView.Rows.Count - 1
                Me.DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString
            Next
            Me.DataGridView.CurrentCell = Me.DataGridView.Rows(0).Cells(0)
        End If
    End Sub

    Private Sub Sch_共通処理_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' Sender is late-bound as Object, so this works for any control that has SelectAll.
        Sender.SelectAll()
    End Sub

End Class
