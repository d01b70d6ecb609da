' Loads the insurer-number master once into an in-memory DataTable through Cnn, then filters and
' lists it in an unbound grid from three search boxes. Load scales the grid to the form's scaling,
' wires the search boxes, fills the table and calls リスト表示. Enter outside the grid reruns リスト表示
' against the same table without another query. Picking a row by double-click or Enter stores its
' number in 検索結果CD and closes the form; Escape or the button close it without setting 検索結果CD. The
' table is cleared and disposed on close.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Data.OleDb

Public Class M保険者番号Dialog

    ''' <summary>
    ''' Holds every master row for the dialog's lifetime; リスト表示 only filters and sorts views over
    ''' it, so searches never go back to the database.
    ''' </summary>
    Private sDTable As New DataTable

#Region "フォームイベント"

    Private Sub Dialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'フォームサイズ設定
        Dim sRatio As Decimal
        ' Ratio of the form's AutoScaleDimensions height to 96; e.g. 120 gives 1.25, so a 24-pixel
        ' row template becomes 30.
        sRatio = Me.AutoScaleDimensions.Height / 96.0F

        With DataGridView
            .ColumnHeadersHeight = Convert.ToInt32(.ColumnHeadersHeight * sRatio)
            .RowTemplate.Height = Convert.ToInt32(.RowTemplate.Height * sRatio)
            .RowHeadersWidth = Convert.ToInt32(.RowHeadersWidth * sRatio)
            For ii = 0 To .Columns.Count - 1
                .Columns(ii).Width = Convert.ToInt32(.Columns(ii).Width * sRatio)
            Next
        End With
        With DataGridView.RowTemplate.DefaultCellStyle
            .SelectionBackColor = 選択BackColor
            .SelectionForeColor = 選択ForeColor
        End With

        ' The form is shown before the query so the status text below can appear while the table
        ' is read.
        Me.Show()

        'イベントハンドラ追加
        AddHandler Sch_保険者番号.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_保険者名.Enter, AddressOf Sch_共通処理_Enter
        AddHandler Sch_所在地.Enter, AddressOf Sch_共通処理_Enter
        ' Only the number box filters keystrokes; the name and address boxes accept any text.
        AddHandler Sch_保険者番号.KeyPress, AddressOf TextBox数値_KeyPress

        '保険者番号マスタ読込
        ToolStripStatusLabel.Text = "保険者番号マスタ取得中..."
        ' Repaints the status label before the blocking Fill call.
        Application.DoEvents()

        'データアダプタ作成
        Using sDataAdapter As New OleDbDataAdapter("SELECT" & _
                " 保険者番号,保険者名,所在地,LEN(保険者番号) AS 並び順用 FROM [M_保険者番号]" _
                                                                                , Cnn)
            'データセット作成
            sDataAdapter.Fill(sDTable)
        End Using

        リスト表示()
        
    End Sub

    Private Sub Dialog_KeyDown(ByVal sender As System.Object, _
                                ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode

            Case Keys.Enter
                ' Any control other than the grid reruns the search with the current box contents.
                If ActiveControl.Name.ToString() <> "DataGridView" Then
                    リスト表示()
                End If

            Case Keys.Escape
                ' Escape in the number box closes the dialog; elsewhere it first returns focus
                ' there, so two presses from another control close it.
                If ActiveControl.Name = "Sch_保険者番号" Then
                    Me.Close()
                Else
                    Sch_保険者番号.Focus()
                End If

        End Select

    End Sub

    Private Sub Dialog_FormClosed(ByVal sender As System.Object, _
                                ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        sDTable.Clear()
        sDTable.Dispose()

    End Sub

    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

#End Region

#Region "ユーザー定義関数"

    Private Sub リスト表示()
        Dim sDRowView As DataRowView
        'データグリッドクリア
        If DataGridView.RowCount <> 0 Then
            ' The grid is unbound and filled row by row, so old rows must go before refilling.
            DataGridView.Rows.Clear()
        End If

        'データグリッドのソート
        DataGridView.Sort(DataGridView.Columns(0), System.ComponentModel.ListSortDirection.Ascending)

        Application.DoEvents()

        Dim sFilter As String = ""

        ' The number matches as a prefix, while name and address match anywhere. Filled boxes are
        ' combined with AND, and all boxes empty gives an empty filter that lists every row.
        ' Quotes are doubled, and in the name and address [ ] * % are bracketed, to keep
        ' RowFilter syntax valid.
        If Not String.IsNullOrEmpty(Sch_保険者番号.Text.Trim) Then
            ' Example: typing 13 gives (保険者番号 LIKE '13%'), matching 130001 but not 01300.
            sFilter += "(保険者番号 LIKE '" & _
                    Replace(Sch_保険者番号.Text.Trim, "'", "''") & "%')"
        End If

        If Not String.IsNullOrEmpty(Sch_保険者名.Text.Trim) Then
            If sFilter <> "" Then
                sFilter += " AND "
            End If
            ' Example: a name a%b becomes (保険者名 LIKE '%a[%]b%'), so the percent is matched
            ' literally.
            sFilter += "(保険者名 LIKE '%" & _
                    System.Text.RegularExpressions.Regex.Replace(Replace(Sch_保険者名.Text.Trim, "'", "''"), "[\[\]*%]", "[$0]") & "%')"

        End If


        If Not String.IsNullOrEmpty(Sch_所在地.Text.Trim) Then
            If sFilter <> "" Then
                sFilter += " AND "
            End If
            sFilter += "(所在地 LIKE '%" & _
                    System.Text.RegularExpressions.Regex.Replace(Replace(Sch_所在地.Text.Trim, "'", "''"), "[\[\]*%]", "[$0]") & "%')"
        End If

        Dim ii As Integer = 0

        Using sView As New DataView(sDTable)

            sView.RowFilter = sFilter
            ' 並び順用 is the number's length, so shorter numbers come first, then by text; e.g. 39
            ' sorts before 100 although '100' precedes '39' as text.
            sView.Sort = "並び順用,保険者番号"

            For Each sDRowView In sView
                ' Rows are inserted at index ii, keeping the view's order; ii also counts matches
                ' for the status label.
                DataGridView.Rows.Insert(ii, 1)
                DataGridView(0, ii).Value = sDRowView("保険者番号").ToString()
                DataGridView(1, ii).Value = sDRowView("保険者名").ToString()
                DataGridView(2, ii).Value = sDRowView("所在地").ToString()
                ii += 1
            Next
        End Using

        ' Header cells show 1-based row numbers; DataGridView_Sorted renumbers them after a
        ' header-click sort.
        For i As Integer = 0 To DataGridView.Rows.Count - 1
            DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString()
        Next
        ToolStripStatusLabel.Text = "データ件数 " & ii & "件"

        'レコードが取得できた場合
        If ii <> 0 Then
            ' With matches, focus goes to the grid so Enter selects; with none, the number box is
            ' refocused and its text selected for retyping.
            DataGridView.Focus()
        Else
            Sch_保険者番号.Focus()
            Sch_保険者番号.SelectAll()
        End If

    End Sub

#End Region

#Region "その他イベント"

    Private Sub DataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView.CellDoubleClick
        ' RowIndex -1 is the column header row, so header double-clicks select nothing.
        If e.RowIndex <> -1 Then
            If DataGridView.RowCount > 0 Then
                検索結果CD = CType(DataGridView.CurrentRow.Cells("保険者番号").Value, String)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub DataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If DataGridView.RowCount > 0 Then
                    ' Marking the key handled keeps the grid from moving to the next row on Enter.
                    e.Handled = True
                    検索結果CD = CType(DataGridView.CurrentRow.Cells("保険者番号").Value, String)
                    Me.Close()
                End If
        End Select
    End Sub

    Private Sub DataGridView_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView.Sorted
        If DataGridView.Rows.Count <> 0 Then
            For i As Integer = 0 To DataGridView.Rows.Count - 1
                DataGridView.Rows(i).HeaderCell.Value = (i + 1).ToString()
            Next
            ' After a header sort the current cell moves to the first row, so Enter picks the top
            ' entry.
            DataGridView.CurrentCell = DataGridView.Rows(0).Cells(1)
        End If
    End Sub

    Private Sub Sch_共通処理_Enter(ByVal Sender As Object, ByVal e As EventArgs)
        ' Sender is typed Object, so this SelectAll call is late-bound; all three search boxes
        ' share it.
        Sender.SelectAll()
    End Sub

    Private Sub TextBox数値_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        '数字とバックスペース以外の時は、イベントをキャンセルする
        If Not Char.IsDigit(e.KeyChar) AndAlso _
                                            Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> "-" Then
            ' Cancels the keystroke; digits, hyphen and every control character such as Backspace
            ' get through.
            e.Handled = True
        End If
    End Sub

#End Region


End Class
