' Edits the [M_福祉番号] table of welfare numbers and municipality names through a 40-row grid of text
' boxes that pages over an in-memory buffer of 480 rows, Mデータ. Load reads the data-source name
' from the INI file, opens the OLE DB connection, fills the buffer in number order and draws the
' first page. VScrollBar.Value is the buffer index of the top visible row. 明細格納 copies the 40
' boxes back into the buffer and has to run before Value changes, because VScrollBar_ValueChanged
' overwrites every box from the buffer.
Imports System.Data.OleDb
Imports System.Text

Partial Public Class M福祉番号
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Startup runs in a fixed order: paths, INI, connection, control arrays and handlers, then
    ''' data, because each step uses what the one before set up. A failure in any of the first three
    ''' steps closes the form and ends the program.
    ''' </summary>
    Private Sub M福祉番号_Frm_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load

        'ハイコントラスト設定の変更
        If SystemInformation.HighContrast Then 選択BackColor = SystemColors.Highlight

        ' Showing the form and pumping messages lets it paint before the slow startup work, so the
        ' status bar messages below are actually seen.
        Me.Show()
        Application.DoEvents()

        ' A -1 result from GetAppPath is treated as failure.
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' End stops the whole application at once, so nothing after this runs even though
            ' Close only requested closing.
            Me.Close() : End
        End If

        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        ' With Capacity 10 the call returns at most nine characters of the name and cuts off
        ' anything longer. A missing key leaves the empty default, which fails the check below.
        Dim sbName As New StringBuilder : sbName.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", _
            sbName, sbName.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(sbName.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End If

        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()

        'DB接続文字列
        Dim sCnString As String = "PROVIDER=Microsoft.ACE.OLEDB.12.0;" & _
                                  "DATA SOURCE=" & DATA_Path & sbName.ToString & "\鍼フォニー.dat;" & _
                                  "Jet OLEDB:Database Password=<DB_PASSWORD>;"
        ' Cnn and Cmd stay open for the life of the form and are reused by the load query and by
        ' saving; FormClosed releases them.
        Try
            Cnn = New OleDbConnection(sCnString)
            Cnn.Open()
            Cmd = Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & _
                            "（" & ex.Message & "）", "エラー報告", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() : End
        End Try

        GetCtrlIndex()

        ' Only code boxes get the digit filter and only name boxes get the byte-length limit; both
        ' kinds share the focus colouring and Up/Down navigation.
        For i As Integer = 0 To 39
            AddHandler Ctrl_CD(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_CD(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_CD(i).KeyPress, AddressOf TextBox_KeyPress
            AddHandler Ctrl_CD(i).Leave, AddressOf TextBox_Leave

            AddHandler Ctrl_名称(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_名称(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_名称(i).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_名称(i).Leave, AddressOf TextBox_Leave
        Next

        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        Application.DoEvents()

        ' Every slot starts as an empty string, so slots past the last loaded record read as blank
        ' rows, which the grid shows as empty and the save check skips.
        For r As Integer = 0 To 479
            With Mデータ(r)
                .CD = ""
                .名称 = ""
            End With
        Next

        Dim i_maxRow As Integer = 0

        ' Sorting by length first gives numeric order for digit strings, for example "9" before
        ' "10", which plain text order would reverse.
        Cmd.CommandText = "SELECT * FROM [M_福祉番号] ORDER BY LEN(福祉番号),福祉番号"
        Rdr = Cmd.ExecuteReader()

        While Rdr.Read()
            With Mデータ(i_maxRow)
                .CD = Rdr("福祉番号")
                .名称 = Rdr("市町村名").ToString
            End With
            i_maxRow = i_maxRow + 1
        End While
        Rdr.Close()

        ' Setting Value to the number it already holds raises no ValueChanged, so in that case the
        ' first page is drawn by a direct call.
        If VScrollBar.Value = 0 Then
            VScrollBar_ValueChanged(VScrollBar, Nothing)
        Else
            VScrollBar.Value = 0
        End If

        StatusBarLabel.Text = ""

        txt_CD00.Focus()

    End Sub

    ''' <summary>
    ''' Form-level keys: Enter advances focus, F12 saves, and Escape either quits or returns to the
    ''' top of the list.
    ''' </summary>
    Private Sub M福祉番号_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                If Me.ActiveControl Is txt_名称39 Then '最終行で次レコードへ
                    ' Value + 39 is the buffer index of the bottom visible row, so scrolling down
                    ' happens only while Maximum lies beyond it; otherwise the name is just
                    ' reselected.
                    If VScrollBar.Maximum > VScrollBar.Value + 39 Then
                        明細格納()
                        VScrollBar.Value += 1
                        txt_CD39.Focus() : txt_CD39.SelectAll()
                        Exit Sub
                    Else
                        txt_名称39.SelectAll() : Exit Sub
                    End If
                End If
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

            Case Keys.F12
                Btn_F12.PerformClick()

            Case Keys.Escape
                ' Escape offers to quit only from the first code box of the first page. Anywhere
                ' else it stores the page and jumps back to row 1.
                If Me.ActiveControl Is txt_CD00 AndAlso VScrollBar.Value = 0 Then
                    Btn_ESC.PerformClick()
                Else
                    明細格納()
                    VScrollBar.Value = 0
                    txt_CD00.Focus() : txt_CD00.SelectAll()
                End If

        End Select

    End Sub

    Private Sub M福祉番号_MouseWheel(sender As Object, e As MouseEventArgs) _
        Handles Me.MouseWheel

        明細格納()

        ' Delta is 120 per wheel notch, so with three scroll lines one notch up gives MouseStep 3
        ' and one notch down gives -3; positive values move the list up.
        Dim MouseStep As Integer = Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120)
        ' Maximum minus (LargeChange - 1) is the highest Value the scroll bar reaches by user
        ' scrolling, so downward steps are clamped there.
        Dim PageAmount As Integer = VScrollBar.LargeChange - 1

        If (MouseStep > 0) Then ' マウスホイールを上にスクロールしているとき
            If (VScrollBar.Value - MouseStep <= 0) Then
                VScrollBar.Value = 0
            Else
                VScrollBar.Value -= MouseStep
            End If
        Else                   ' マウスホイールを下にスクロールしているとき
            If (VScrollBar.Value + Math.Abs(MouseStep) >= _
                VScrollBar.Maximum - PageAmount) Then
                VScrollBar.Value = VScrollBar.Maximum - PageAmount
            Else
                VScrollBar.Value += Math.Abs(MouseStep)
            End If
        End If

    End Sub

    Private Sub M福祉番号_Frm_FormClosed(sender As Object, e As FormClosedEventArgs) _
        Handles Me.FormClosed

        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then Cnn.Close() : Cnn.Dispose()

        Me.Dispose()

    End Sub

    '*********************************************
    'コントロールを配列にセット
    '*********************************************
    Private Sub GetCtrlIndex()

        ' Index n in each array is screen row n (0 to 39). Other handlers rely on this and on the
        ' two-digit suffix of each control name matching that index.
        ReDim Ctrl_行(39) : ReDim Ctrl_CD(39) : ReDim Ctrl_名称(39)

        Ctrl_行(00) = lbl_行00 : Ctrl_CD(00) = txt_CD00 : Ctrl_名称(00) = txt_名称00
        Ctrl_行(01) = lbl_行01 : Ctrl_CD(01) = txt_CD01 : Ctrl_名称(01) = txt_名称01
        Ctrl_行(02) = lbl_行02 : Ctrl_CD(02) = txt_CD02 : Ctrl_名称(02) = txt_名称02
        Ctrl_行(03) = lbl_行03 : Ctrl_CD(03) = txt_CD03 : Ctrl_名称(03) = txt_名称03
        Ctrl_行(04) = lbl_行04 : Ctrl_CD(04) = txt_CD04 : Ctrl_名称(04) = txt_名称04
        Ctrl_行(05) = lbl_行05 : Ctrl_CD(05) = txt_CD05 : Ctrl_名称(05) = txt_名称05
        Ctrl_行(06) = lbl_行06 : Ctrl_CD(06) = txt_CD06 : Ctrl_名称(06) = txt_名称06
        Ctrl_行(07) = lbl_行07 : Ctrl_CD(07) = txt_CD07 : Ctrl_名称(07) = txt_名称07
        Ctrl_行(08) = lbl_行08 : Ctrl_CD(08) = txt_CD08 : Ctrl_名称(08) = txt_名称08
        Ctrl_行(09) = lbl_行09 : Ctrl_CD(09) = txt_CD09 : Ctrl_名称(09) = txt_名称09
        Ctrl_行(10) = lbl_行10 : Ctrl_CD(10) = txt_CD10 : Ctrl_名称(10) = txt_名称10
        Ctrl_行(11) = lbl_行11 : Ctrl_CD(11) = txt_CD11 : Ctrl_名称(11) = txt_名称11
        Ctrl_行(12) = lbl_行12 : Ctrl_CD(12) = txt_CD12 : Ctrl_名称(12) = txt_名称12
        Ctrl_行(13) = lbl_行13 : Ctrl_CD(13) = txt_CD13 : Ctrl_名称(13) = txt_名称13
        Ctrl_行(14) = lbl_行14 : Ctrl_CD(14) = txt_CD14 : Ctrl_名称(14) = txt_名称14
        Ctrl_行(15) = lbl_行15 : Ctrl_CD(15) = txt_CD15 : Ctrl_名称(15) = txt_名称15
        Ctrl_行(16) = lbl_行16 : Ctrl_CD(16) = txt_CD16 : Ctrl_名称(16) = txt_名称16
        Ctrl_行(17) = lbl_行17 : Ctrl_CD(17) = txt_CD17 : Ctrl_名称(17) = txt_名称17
        Ctrl_行(18) = lbl_行18 : Ctrl_CD(18) = txt_CD18 : Ctrl_名称(18) = txt_名称18
        Ctrl_行(19) = lbl_行19 : Ctrl_CD(19) = txt_CD19 : Ctrl_名称(19) = txt_名称19
        Ctrl_行(20) = lbl_行20 : Ctrl_CD(20) = txt_CD20 : Ctrl_名称(20) = txt_名称20
        Ctrl_行(21) = lbl_行21 : Ctrl_CD(21) = txt_CD21 : Ctrl_名称(21) = txt_名称21
        Ctrl_行(22) = lbl_行22 : Ctrl_CD(22) = txt_CD22 : Ctrl_名称(22) = txt_名称22
        Ctrl_行(23) = lbl_行23 : Ctrl_CD(23) = txt_CD23 : Ctrl_名称(23) = txt_名称23
        Ctrl_行(24) = lbl_行24 : Ctrl_CD(24) = txt_CD24 : Ctrl_名称(24) = txt_名称24
        Ctrl_行(25) = lbl_行25 : Ctrl_CD(25) = txt_CD25 : Ctrl_名称(25) = txt_名称25
        Ctrl_行(26) = lbl_行26 : Ctrl_CD(26) = txt_CD26 : Ctrl_名称(26) = txt_名称26
        Ctrl_行(27) = lbl_行27 : Ctrl_CD(27) = txt_CD27 : Ctrl_名称(27) = txt_名称27
        Ctrl_行(28) = lbl_行28 : Ctrl_CD(28) = txt_CD28 : Ctrl_名称(28) = txt_名称28
        Ctrl_行(29) = lbl_行29 : Ctrl_CD(29) = txt_CD29 : Ctrl_名称(29) = txt_名称29
        Ctrl_行(30) = lbl_行30 : Ctrl_CD(30) = txt_CD30 : Ctrl_名称(30) = txt_名称30
        Ctrl_行(31) = lbl_行31 : Ctrl_CD(31) = txt_CD31 : Ctrl_名称(31) = txt_名称31
        Ctrl_行(32) = lbl_行32 : Ctrl_CD(32) = txt_CD32 : Ctrl_名称(32) = txt_名称32
        Ctrl_行(33) = lbl_行33 : Ctrl_CD(33) = txt_CD33 : Ctrl_名称(33) = txt_名称33
        Ctrl_行(34) = lbl_行34 : Ctrl_CD(34) = txt_CD34 : Ctrl_名称(34) = txt_名称34
        Ctrl_行(35) = lbl_行35 : Ctrl_CD(35) = txt_CD35 : Ctrl_名称(35) = txt_名称35
        Ctrl_行(36) = lbl_行36 : Ctrl_CD(36) = txt_CD36 : Ctrl_名称(36) = txt_名称36
        Ctrl_行(37) = lbl_行37 : Ctrl_CD(37) = txt_CD37 : Ctrl_名称(37) = txt_名称37
        Ctrl_行(38) = lbl_行38 : Ctrl_CD(38) = txt_CD38 : Ctrl_名称(38) = txt_名称38
        Ctrl_行(39) = lbl_行39 : Ctrl_CD(39) = txt_CD39 : Ctrl_名称(39) = txt_名称39

    End Sub

#Region "ファンクションキー"

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        If MessageBox.Show("終了しますが、よろしいですか？", Me.Text, _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbNo Then Exit Sub
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validation walks all 480 buffer rows in order and stops at the first problem, jumping to Rtn
    ''' with y holding the bad row. The table is rewritten only when every row passes.
    ''' </summary>
    Private Sub Btn_F12_Click(sender As Object, e As EventArgs) Handles Btn_F12.Click
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbNo Then Exit Sub

        明細格納()

        'チェック部
        Dim y As Integer
        For y = 0 To 479
            With Mデータ(y)
                ' A row with both fields blank is skipped, so blank rows may sit anywhere,
                ' including between filled ones.
                If String.IsNullOrEmpty(.CD.Trim) AndAlso String.IsNullOrEmpty(.名称.Trim) Then
                    '空行
                    Continue For
                Else
                    If String.IsNullOrEmpty(.CD.Trim) Then
                        MessageBox.Show("[福祉番号]を確認してください。(" & y + 1 & "行目)", "エラー", _
                                MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        GoTo Rtn
                    Else
                        If String.IsNullOrEmpty(.名称.Trim) Then
                            MessageBox.Show("[市町村名]を確認してください。(" & y + 1 & "行目)", "エラー", _
                                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
                            GoTo Rtn
                        End If
                    End If
                End If

                '重複チェック
                For j As Integer = 0 To y - 1
                    ' Each filled row is compared with every earlier row. For example, a number on
                    ' rows 3 and 7 is caught when y reaches 6, with j = 2, and the message names
                    ' rows 3 and 7.
                    If .CD = Mデータ(j).CD Then
                        MessageBox.Show("[福祉番号]が重複しています。確認してください。" & vbCrLf & "（" & j + 1 & "行目 － " & y + 1 & "行目）", "エラー", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        GoTo Rtn
                    End If
                Next
            End With
        Next

        StatusBarLabel.Text = "福祉番号データ 保存中..."
        Application.DoEvents()

        Try
            ' The delete and all the inserts share one transaction, so a failure on any insert
            ' rolls the table back to its previous contents instead of leaving it half written.
            OLETxn = Cnn.BeginTransaction()
            Cmd.Transaction = OLETxn

            Cmd.CommandText = "DELETE FROM [M_福祉番号]" '//現在のデータを削除し
            Cmd.ExecuteNonQuery()

            ' The INSERT names no columns, so its two values fill the table's columns in their
            ' stored order. OLE DB binds parameters by position, so the Add calls must follow the
            ' placeholder order.
            Cmd.CommandText = "INSERT INTO [M_福祉番号] VALUES(@CD,@名称)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@CD", OleDbType.VarChar)            '福祉番号
            Cmd.Parameters.Add("@名称", OleDbType.VarChar)          '市町村名

            For y = 0 To 479 '//新しい行を挿入
                With Mデータ(y)
                    ' Rows with a blank number are not written; validation has already made sure
                    ' such a row also has a blank name.
                    If Not String.IsNullOrEmpty(.CD.Trim) Then
                        Cmd.Parameters("@CD").Value = .CD.Trim
                        Cmd.Parameters("@名称").Value = .名称.Trim

                        Cmd.ExecuteNonQuery()
                    End If
                End With
            Next

            OLETxn.Commit()

        Catch ex As Exception
            If OLETxn IsNot Nothing Then OLETxn.Rollback()
            StatusBarLabel.Text = ""
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear() : Exit Sub
        End Try

        StatusBarLabel.Text = ""
        MessageBox.Show("保存が完了しました。", "福祉番号", _
            MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close() : Exit Sub

' The page is snapped to a multiple of 40 so the bad row shows in the grid. For example, y = 85
' gives Value 80 and focus on code box 5.
Rtn:    '//エラー
        Dim lngI As Integer
        If y < 40 Then
            VScrollBar.Value = 0
            lngI = y
        Else
            Dim lngD As Integer = Int(y / 40) * 40
            VScrollBar.Value = lngD
            lngI = y - lngD
        End If
        Ctrl_CD(lngI).Focus() : Ctrl_CD(lngI).SelectAll()
        Exit Sub

    End Sub

#End Region

#Region "行挿入・行削除"

    Private Sub Btn_行挿入_Click(sender As Object, e As EventArgs) Handles Btn_行挿入.Click

        明細格納()

        ' The row comes from the last two characters of the active control's name, so this relies
        ' on a grid text box being active. For example, txt_名称07 with Value 40 inserts at buffer
        ' row 47.
        Dim i_insRow As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Me.ActiveControl.Name, 2))
        Dim i_Row As Integer = VScrollBar.Value + i_insRow

        ' Array.Copy handles the overlapping range as if it copied through a temporary, so rows
        ' i_Row to 478 move down one slot and row 479 is dropped.
        Array.Copy(Mデータ, i_Row, Mデータ, i_Row + 1, Mデータ.Length - i_Row - 1)
        Mデータ(i_Row).CD = "" : Mデータ(i_Row).名称 = ""

        VScrollBar_ValueChanged(VScrollBar, e)

        Me.ActiveControl.Focus()

    End Sub

    Private Sub Btn_行削除_Click(sender As Object, e As EventArgs) Handles Btn_行削除.Click

        ' No is the default button, so pressing Enter on the prompt cancels the deletion.
        If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
            MessageBoxDefaultButton.Button2) = vbNo Then Me.ActiveControl.Focus() : Exit Sub

        明細格納()

        Dim i_delRow As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Me.ActiveControl.Name, 2))
        Dim i_Row As Integer = VScrollBar.Value + i_delRow

        ' Rows after i_Row move up one slot and overwrite the deleted row; the freed last slot is
        ' then cleared.
        Array.Copy(Mデータ, i_Row + 1, Mデータ, i_Row, Mデータ.Length - i_Row - 1)
        Mデータ(Mデータ.Length - 1).CD = "" : Mデータ(Mデータ.Length - 1).名称 = ""

        VScrollBar_ValueChanged(VScrollBar, e)

        Me.ActiveControl.Focus()

    End Sub

    ''' <summary>
    ''' Copies the 40 visible boxes into the buffer rows starting at VScrollBar.Value and trims both
    ''' fields. It must run while Value still points at the page the boxes show.
    ''' </summary>
    Private Sub 明細格納()
        Dim i_sRow As Integer
        For j As Integer = 0 To 39
            i_sRow = VScrollBar.Value + j
            With Mデータ(i_sRow)
                .CD = Ctrl_CD(j).Text.Trim
                .名称 = Ctrl_名称(j).Text.Trim
            End With
        Next
    End Sub

#End Region

#Region "スクロールバー"

    ''' <summary>
    ''' Redraws the page for the current Value. Each row label shows the 1-based buffer row, so
    ''' Value 40 labels the top row 41.
    ''' </summary>
    Private Sub VScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar.ValueChanged
        Dim i_sRow As Integer

        For i As Integer = 0 To 39
            Ctrl_CD(i).Text = "" : Ctrl_名称(i).Text = ""
        Next
        For i As Integer = 0 To 39
            Ctrl_行(i).Text = i + VScrollBar.Value + 1
            i_sRow = i + VScrollBar.Value
            With Mデータ(i_sRow)
                Ctrl_CD(i).Text = .CD
                Ctrl_名称(i).Text = .名称
            End With
        Next
    End Sub

    ''' <summary>
    ''' Scroll is raised before the scroll bar applies its new value, so the page leaving the view
    ''' is saved before ValueChanged redraws the grid.
    ''' </summary>
    Private Sub VScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar.Scroll
        明細格納()
    End Sub

#End Region

#Region "TextBox関連"

    '*********************************************
    '文字が選択された状態にする
    '*********************************************
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)

        ' Sender is late-bound, so any control with BackColor works; the exact type check limits
        ' SelectAll to plain TextBox controls.
        Sender.BackColor = 選択BackColor
        If Sender.GetType Is GetType(TextBox) Then Sender.SelectAll()

    End Sub

    '*********************************************
    '文字が選択されていない状態にする
    '*********************************************
    Private Sub TextBox_Leave(ByVal Sender As Object, ByVal e As System.EventArgs)

        Sender.BackColor = SystemColors.Window

    End Sub

    '*********************************************
    '共通リターンキー制御（半角数字エリア）
    '*********************************************
    Private Sub TextBox_KeyPress(sender As Object, e As KeyPressEventArgs)

        ' Digits and control characters such as Backspace pass, and every other key is swallowed.
        ' Char.IsDigit also accepts full-width and other Unicode decimal digits.
        If (Char.IsDigit(e.KeyChar) = False) And _
           (Char.IsControl(e.KeyChar) = False) Then
            e.Handled = True
        End If

    End Sub

    '*********************************************
    'スクロールバーを上下する時にも対応するために必要
    '*********************************************
    Private Sub TextBox_KeyDown( _
        ByVal Sender As Object, _
        ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode <> Keys.Up And e.KeyCode <> Keys.Down Then Exit Sub

        '番号取得
        Dim lngRnk As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Sender.Name, 2))

        Dim Ctrl_Index As Object = Nothing
        ' The name without its two-digit suffix picks the column, so Up and Down stay in the same
        ' column.
        Select Case Microsoft.VisualBasic.Mid(Sender.Name, 1, Microsoft.VisualBasic.Len(Sender.Name) - 2)
            Case "txt_CD"
                Ctrl_Index = Ctrl_CD
            Case "txt_名称"
                Ctrl_Index = Ctrl_名称
        End Select

        Select Case e.KeyCode
            Case Keys.Up
                ' Up on the top box keeps focus there and scrolls the list by one row when a row
                ' exists above.
                If lngRnk = 0 Then
                    Ctrl_Index(0).Focus()
                    If VScrollBar.Value > 0 Then
                        明細格納()
                        VScrollBar.Value -= 1
                    End If
                Else
                    Ctrl_Index(lngRnk - 1).Focus()
                End If

            Case Keys.Down
                If lngRnk = 39 Then
                    Ctrl_Index(39).Focus()
                    ' A Value below Maximum - 39 means at least one buffer row lies beyond the
                    ' bottom box.
                    If VScrollBar.Value < VScrollBar.Maximum - 39 Then
                        明細格納()
                        VScrollBar.Value += 1
                    End If
                Else
                    Ctrl_Index(lngRnk + 1).Focus()
                End If

        End Select

    End Sub

    '*********************************************
    '半角文字数を超えないようにする（文末キー入力対策）
    '*********************************************
    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

        Dim lngSlen As Integer : Dim lngCnt As Integer

        ' Only name boxes get a limit. The 20 is counted in code page 932 bytes, where a
        ' full-width character takes two bytes.
        Select Case Microsoft.VisualBasic.Mid(Sender.Name, 1, Microsoft.VisualBasic.Len(Sender.Name) - 2)
            Case "txt_名称" : lngSlen = 20
        End Select

        lngCnt = Encoding.GetEncoding(932).GetByteCount(Sender.Text)

        If lngSlen < lngCnt Then
            Dim b() As Byte
            b = Encoding.GetEncoding(932).GetBytes(Sender.Text)
            ' The decoder holds back a lead byte left alone at lngSlen, so a two-byte character
            ' is never split.
            Dim c(lngSlen - 1) As Char
            ' Take one half-width letter followed by ten full-width characters, which is 21 bytes.
            ' The first 20 bytes end on the lead byte of the tenth full-width character, so lngC
            ' is 10 and the text keeps the letter and nine full-width characters.
            Dim lngC As Integer = Encoding.GetEncoding(932).GetDecoder().GetChars(b, 0, lngSlen, c, 0, False)
            ' Setting Text raises TextChanged again, but the new text is within the limit, so the
            ' second pass changes nothing.
            Sender.Text = New String(c, 0, lngC)
            'カーソルの位置をテキストの最後に
            Sender.SelectionStart = lngSlen
        End If

    End Sub

#End Region

    Private Structure MyResult
        Public CD As String
        Public 名称 As String
    End Structure

End Class
