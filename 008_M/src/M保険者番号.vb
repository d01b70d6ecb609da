' Maintains the master list of insurer numbers, each holding a code, a name and an address, in a
' 500-slot in-memory buffer edited through a fixed page of 20 rows of text boxes. On load it opens
' a database connection, reads every row of M_保険者番号 into the buffer and shows the first page. The
' scroll bar's Value is the buffer index of the top screen row, so screen row i always shows slot
' Value + i. Before anything moves the page, 明細格納 must copy the visible boxes back into the
' buffer, because VScrollBar_ValueChanged overwrites every box from the buffer. Saving validates
' the whole buffer, then replaces the table's contents inside one transaction.
Imports System.Text

Public Class M保険者番号
    ''このフォームのテキストボックスコントロール配列定義（テキストボックスコントロール名の配列）
    ''0:CD 1:名称 2:所在地 
    Private Ctrl_行() As Label
    ''' <summary>
    ''' Each array is indexed by the two-digit suffix of its controls' names (00–19), and handlers
    ''' recover the array index by parsing that suffix, so the two must stay in step.
    ''' </summary>
    Private Ctrl_CD() As TextBox
    Private Ctrl_名称() As TextBox
    Private Ctrl_所在地() As TextBox
    ''' <summary>
    ''' Holds the whole list, including pages not on screen; insert, delete and save all work on
    ''' this buffer, not on the text boxes.
    ''' </summary>
    Private Mデータ(499) As MyResult

    Private Structure MyResult
        Dim CD As String
        Dim 名称 As String
        Dim 所在地 As String
    End Structure

#Region "フォーム起動＆終了処理"
    ''' <summary>
    ''' Steps run in a fixed order: resolve paths, connect, index the controls, wire the handlers,
    ''' then load the data; any failure before loading shows a message and ends the process with
    ''' End.
    ''' </summary>
    Private Sub M保険者番号_Frm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        'ハイコントラストモードかどうかチェック
        If SystemInformation.HighContrast = True Then
            選択BackColor = SystemColors.Highlight
        End If

        ' Showing the form and pumping messages first lets the status-bar text below be painted
        ' while the slow steps run.
        Me.Show()
        Application.DoEvents()

        Dim cnt As Integer                  'レコードカウンター
        Dim i As Integer                    'ループカウンター
        Dim Dbase As New StringBuilder      'パス
        Dim Wayofget As Integer             'データベースへのパスを取得するための返送値

        'セットアップパス取得
        Wayofget = GetAppPath()
        ' GetAppPath returning -1 is treated as fatal, since the INI path that the next steps use
        ' cannot be trusted.
        If Wayofget = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'iniファイル
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()
        ' The INI value is read into a 10-character buffer, so a longer data-source name is cut
        ' short; an empty result stops start-up.
        Dbase.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", Dbase, Dbase.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(Dbase.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        ''データベース接続
        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()
        Try
            ' The database file is the data-source name read from the INI, under DATA_Path; Cnn
            ' and Cmd stay open and are reused by the load and the save, and are released in
            ' FormClosed.
            Cnn = New System.Data.OleDb.OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;" _
                                                          & "DATA SOURCE=" & DATA_Path & Dbase.ToString & "\鍼フォニー.dat" _
                                                          & ";Jet OLEDB:Database Password=<DB_PASSWORD>;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        'コントロールインデックス取得
        GetCtrlIndex()

        'イベントハンドラ設定
        For i = 0 To 19
            AddHandler Ctrl_CD(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_CD(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_CD(i).KeyPress, AddressOf TextBox_KeyPress
            AddHandler Ctrl_CD(i).Leave, AddressOf TextBox_Leave
            AddHandler Ctrl_名称(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_名称(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_名称(i).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_名称(i).Leave, AddressOf TextBox_Leave
            AddHandler Ctrl_所在地(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_所在地(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_所在地(i).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_所在地(i).Leave, AddressOf TextBox_Leave
        Next
        ''データ読込み＆表示
        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        Application.DoEvents()
        ' Every slot is blanked first so unused slots compare as empty strings in validation, save
        ' and display.
        For i = 0 To 499
            With Mデータ(i)
                .CD = ""
                .名称 = ""
                .所在地 = ""
            End With
        Next
        cnt = 0
        ' Sorting by length before value makes digit codes sort numerically: "99" (length 2) comes
        ' before "100" (length 3), where a plain text sort would put "100" first.
        Cmd.CommandText = "SELECT * FROM [M_保険者番号] ORDER BY LEN(保険者番号),保険者番号"
        Rdr = Cmd.ExecuteReader()
        While Rdr.Read()
            With Mデータ(cnt)
                .CD = CStr(Rdr("保険者番号"))
                ' ToString turns a database null into an empty string, so a blank name or address
                ' is loaded as "".
                .名称 = Rdr("保険者名").ToString
                .所在地 = Rdr("所在地").ToString
                cnt = cnt + 1
            End With
        End While
        Rdr.Close()

        ' Assigning the value Value already holds raises no ValueChanged, so when it is already 0
        ' the handler is called directly to fill the first page.
        If VScrollBar.Value = 0 Then
            VScrollBar_ValueChanged(VScrollBar, Nothing)
        Else
            VScrollBar.Value = 0
        End If

        StatusBarLabel.Text = ""

        '起動時フォーカス設定
        txt_CD00.Focus()
    End Sub

    ''' <summary>
    ''' Releases the command and connection opened during load.
    ''' </summary>
    Private Sub M保険者番号_Frm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()
    End Sub
#End Region

    ''' <summary>
    ''' Builds the 20-row control arrays from the designer controls, with index n bound to the
    ''' controls whose names end in the two digits n.
    ''' </summary>
    Private Sub GetCtrlIndex()
        ReDim Ctrl_行(19), Ctrl_CD(19), Ctrl_名称(19), Ctrl_所在地(19)
        'Ctrl_行
        Ctrl_行(00) = lbl_行00 : Ctrl_行(01) = lbl_行01 : Ctrl_行(02) = lbl_行02
        Ctrl_行(03) = lbl_行03 : Ctrl_行(04) = lbl_行04 : Ctrl_行(05) = lbl_行05
        Ctrl_行(06) = lbl_行06 : Ctrl_行(07) = lbl_行07 : Ctrl_行(08) = lbl_行08
        Ctrl_行(09) = lbl_行09 : Ctrl_行(10) = lbl_行10 : Ctrl_行(11) = lbl_行11
        Ctrl_行(12) = lbl_行12 : Ctrl_行(13) = lbl_行13 : Ctrl_行(14) = lbl_行14
        Ctrl_行(15) = lbl_行15 : Ctrl_行(16) = lbl_行16 : Ctrl_行(17) = lbl_行17
        Ctrl_行(18) = lbl_行18 : Ctrl_行(19) = lbl_行19

        'Ctrl_CD
        Ctrl_CD(00) = txt_CD00 : Ctrl_CD(01) = txt_CD01 : Ctrl_CD(02) = txt_CD02
        Ctrl_CD(03) = txt_CD03 : Ctrl_CD(04) = txt_CD04 : Ctrl_CD(05) = txt_CD05
        Ctrl_CD(06) = txt_CD06 : Ctrl_CD(07) = txt_CD07 : Ctrl_CD(08) = txt_CD08
        Ctrl_CD(09) = txt_CD09 : Ctrl_CD(10) = txt_CD10 : Ctrl_CD(11) = txt_CD11
        Ctrl_CD(12) = txt_CD12 : Ctrl_CD(13) = txt_CD13 : Ctrl_CD(14) = txt_CD14
        Ctrl_CD(15) = txt_CD15 : Ctrl_CD(16) = txt_CD16 : Ctrl_CD(17) = txt_CD17
        Ctrl_CD(18) = txt_CD18 : Ctrl_CD(19) = txt_CD19

        'Ctrl_名称
        Ctrl_名称(00) = txt_名称00 : Ctrl_名称(01) = txt_名称01 : Ctrl_名称(02) = txt_名称02
        Ctrl_名称(03) = txt_名称03 : Ctrl_名称(04) = txt_名称04 : Ctrl_名称(05) = txt_名称05
        Ctrl_名称(06) = txt_名称06 : Ctrl_名称(07) = txt_名称07 : Ctrl_名称(08) = txt_名称08
        Ctrl_名称(09) = txt_名称09 : Ctrl_名称(10) = txt_名称10 : Ctrl_名称(11) = txt_名称11
        Ctrl_名称(12) = txt_名称12 : Ctrl_名称(13) = txt_名称13 : Ctrl_名称(14) = txt_名称14
        Ctrl_名称(15) = txt_名称15 : Ctrl_名称(16) = txt_名称16 : Ctrl_名称(17) = txt_名称17
        Ctrl_名称(18) = txt_名称18 : Ctrl_名称(19) = txt_名称19

        'Ctrl_所在地
        Ctrl_所在地(00) = txt_所在地00 : Ctrl_所在地(01) = txt_所在地01 : Ctrl_所在地(02) = txt_所在地02
        Ctrl_所在地(03) = txt_所在地03 : Ctrl_所在地(04) = txt_所在地04 : Ctrl_所在地(05) = txt_所在地05
        Ctrl_所在地(06) = txt_所在地06 : Ctrl_所在地(07) = txt_所在地07 : Ctrl_所在地(08) = txt_所在地08
        Ctrl_所在地(09) = txt_所在地09 : Ctrl_所在地(10) = txt_所在地10 : Ctrl_所在地(11) = txt_所在地11
        Ctrl_所在地(12) = txt_所在地12 : Ctrl_所在地(13) = txt_所在地13 : Ctrl_所在地(14) = txt_所在地14
        Ctrl_所在地(15) = txt_所在地15 : Ctrl_所在地(16) = txt_所在地16 : Ctrl_所在地(17) = txt_所在地17
        Ctrl_所在地(18) = txt_所在地18 : Ctrl_所在地(19) = txt_所在地19
    End Sub

#Region "終了・保存ボタン処理"
    Private Sub Btn_ESC_Click(sender As Object, e As System.EventArgs) Handles Btn_ESC.Click
        If MessageBox.Show("終了しますが、よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates the whole buffer first and saves only if no row fails; on a failing row it scrolls
    ''' to that row, focuses its code box and stops without touching the database.
    ''' </summary>
    Private Sub Btn_F12_Click(sender As Object, e As EventArgs) Handles Btn_F12.Click
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim i As Integer
        Dim ii As Integer
        Dim CtrlIndex As Integer

        'データ入力チェック
        明細格納()
        ' A fully blank row is skipped; otherwise the code and the name are required, the address
        ' may be empty, and the code must not match any earlier row's code.
        For i = 0 To 499
            If String.IsNullOrEmpty(Mデータ(i).CD.Trim) = True AndAlso
                String.IsNullOrEmpty(Mデータ(i).名称.Trim) = True AndAlso
                String.IsNullOrEmpty(Mデータ(i).所在地.Trim) = True Then
                Continue For
            ElseIf String.IsNullOrEmpty(Mデータ(i).CD.Trim) = True Then
                MessageBox.Show("[保険者番号]を確認してください。(" & i + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                GoTo TAGEXIT
            ElseIf String.IsNullOrEmpty(Mデータ(i).名称.Trim) = True Then
                MessageBox.Show("[保険者名]を確認してください。(" & i + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                GoTo TAGEXIT
            Else
                '画面内での[保険者番号]の重複チェック
                For ii = 0 To i - 1
                    ' Each row is compared only with rows above it, so a duplicate is reported at
                    ' its second occurrence, with both row numbers shown.
                    If Mデータ(i).CD = Mデータ(ii).CD Then
                        MessageBox.Show("[保険者番号]が重複しています。確認してください。" & vbCrLf &
                        "（" & ii + 1 & "行目 － " & i + 1 & "行目）", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        GoTo TAGEXIT
                    End If
                Next
                Continue For
            End If
TAGEXIT:
            '入力不備のあった行の呼び戻し
            If i < 20 Then
                VScrollBar.Value = 0
                CtrlIndex = i
            Else
                ' Scrolls to the 20-row page containing the bad row: for i = 47, Int(47/20)*20 =
                ' 40, so the page starts at slot 40 and the focus goes to screen row 7 (row 48).
                ' No 明細格納 is needed, because the buffer was filled at the start and nothing has
                ' been edited since.
                ii = Int(i / 20) * 20
                VScrollBar.Value = ii
                CtrlIndex = i - ii
            End If
            Ctrl_CD(CtrlIndex).Focus()
            Ctrl_CD(CtrlIndex).SelectAll()

            Exit Sub
        Next

        '保存処理
        StatusBarLabel.Text = "保険者番号データ 保存中..."
        Application.DoEvents()
        Try
            ' Deleting every row and reinserting the buffer is one transaction, so a failure
            ' part-way is rolled back and the table keeps its old contents.
            OLETxn = Cnn.BeginTransaction()
            Cmd.Transaction = OLETxn
            Cmd.CommandText = "DELETE FROM [M_保険者番号]"
            Cmd.ExecuteNonQuery()
            ' OleDb binds parameters by position, not by name, so the three Add calls must stay in
            ' the same order as the VALUES list; the names serve only to look them up below.
            Cmd.CommandText = "INSERT INTO [M_保険者番号] VALUES(@CD,@名称,@所在地)"
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@CD", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@名称", OleDb.OleDbType.VarChar)
            Cmd.Parameters.Add("@所在地", OleDb.OleDbType.VarChar)
            ' Rows are written in buffer order, and any slot with a blank code is skipped; after
            ' validation only fully blank rows are blank here.
            For i = 0 To 499
                If String.IsNullOrEmpty(Mデータ(i).CD.Trim) = False Then
                    Cmd.Parameters("@CD").Value = Mデータ(i).CD.Trim
                    Cmd.Parameters("@名称").Value = Mデータ(i).名称.Trim
                    Cmd.Parameters("@所在地").Value = Mデータ(i).所在地.Trim
                    Cmd.ExecuteNonQuery()
                End If
            Next
            OLETxn.Commit()
        Catch ex As Exception
            If OLETxn IsNot Nothing Then
                OLETxn.Rollback()
            End If
            StatusBarLabel.Text = ""
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            Exit Sub
        End Try
        StatusBarLabel.Text = ""

        MessageBox.Show("保存が完了しました。", "保険者番号", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' After a successful save the form closes.
        Me.Close()
    End Sub
#End Region

#Region "行挿入＆行削除ボタン"
    ''' <summary>
    ''' Inserts a blank row above the row holding the focus and shifts every later slot down by one,
    ''' so the content of the last slot (499) is discarded.
    ''' </summary>
    Private Sub Btn_行挿入_Click(sender As Object, e As EventArgs) Handles Btn_行挿入.Click
        明細格納()

        ' The row comes from the last two characters of the focused control's name: with txt_名称07
        ' focused and Value 40, insertIndex is 47.
        Dim idx As Integer = Integer.Parse(Strings.Right(Me.ActiveControl.Name, 2))
        Dim insertIndex As Integer = VScrollBar.Value + idx    '挿入位置の算出
        ' Array.Copy copies an overlapping range within one array correctly; here slots 47..498
        ' move to 48..499 before slot 47 is cleared.
        Array.Copy(Mデータ, insertIndex, Mデータ, insertIndex + 1, Mデータ.Length - insertIndex - 1)
        Mデータ(insertIndex).CD = ""
        Mデータ(insertIndex).名称 = ""
        Mデータ(insertIndex).所在地 = ""
        ' Value does not change, so the page is refreshed by calling the handler directly.
        VScrollBar_ValueChanged(VScrollBar, e)
        Me.ActiveControl.Focus()
    End Sub

    ''' <summary>
    ''' Removes the row holding the focus, shifts every later slot up by one and blanks the last
    ''' slot; the dialog defaults to No.
    ''' </summary>
    Private Sub Btn_行削除_Click(sender As Object, e As EventArgs) Handles Btn_行削除.Click
        If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Me.ActiveControl.Focus()
            Exit Sub
        End If
        明細格納()

        Dim idx As Integer = Integer.Parse(Strings.Right(Me.ActiveControl.Name, 2))
        Dim delIndex As Integer = VScrollBar.Value + idx    '削除位置の算出
        ' With delIndex 47, slots 48..499 move to 47..498, leaving slot 499 as a stale copy until
        ' it is cleared below.
        Array.Copy(Mデータ, delIndex + 1, Mデータ, delIndex, Mデータ.Length - delIndex - 1)
        Mデータ(Mデータ.Length - 1).CD = ""
        Mデータ(Mデータ.Length - 1).名称 = ""
        Mデータ(Mデータ.Length - 1).所在地 = ""
        VScrollBar_ValueChanged(VScrollBar, e)
        Me.ActiveControl.Focus()
    End Sub
#End Region

    ''' <summary>
    ''' Copies the 20 visible rows, trimmed, into the buffer slots at Value..Value+19; it must run
    ''' while Value still points at the page being left.
    ''' </summary>
    Private Sub 明細格納()
        For i As Integer = 0 To 19
            With Mデータ(VScrollBar.Value + i)
                .CD = Ctrl_CD(i).Text.Trim
                .名称 = Ctrl_名称(i).Text.Trim
                .所在地 = Ctrl_所在地(i).Text.Trim
            End With
        Next i
    End Sub

    ''' <summary>
    ''' Clears the boxes and then refills the 20 rows from slots Value..Value+19, labelling each row
    ''' with its one-based buffer position (top slot 40 shows as row 41).
    ''' </summary>
    Private Sub VScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar.ValueChanged
        For i As Integer = 0 To 19
            Ctrl_CD(i).Text = ""
            Ctrl_名称(i).Text = ""
            Ctrl_所在地(i).Text = ""
        Next

        For i As Integer = 0 To 19
            ' The row label is the one-based buffer index, which is also the row number quoted in
            ' the validation messages.
            Ctrl_行(i).Text = (i + VScrollBar.Value + 1).ToString
            With Mデータ(i + VScrollBar.Value)
                Ctrl_CD(i).Text = .CD
                Ctrl_名称(i).Text = .名称
                Ctrl_所在地(i).Text = .所在地
            End With
        Next
    End Sub

    ''' <summary>
    ''' WinForms raises Scroll before it applies the new Value, so saving here still writes the
    ''' edits of the page being left.
    ''' </summary>
    Private Sub VScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar.Scroll
        明細格納()
    End Sub

    ''' <summary>
    ''' Keeps Enter from its default action and uses it to move through the fields, F12 to save and
    ''' Esc to go back to the first row or, from there, to close.
    ''' </summary>
    Private Sub M保険者番号_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                If Me.ActiveControl Is txt_所在地19 Then
                    ' Enter on the last field of the page scrolls down one row when possible and
                    ' lands on the code box of the newly shown bottom row; at the end of the list
                    ' it only reselects the field.
                    If VScrollBar.Maximum > VScrollBar.Value + 19 Then
                        明細格納()
                        VScrollBar.Value += 1
                        txt_CD19.Focus()
                        txt_CD19.SelectAll()
                    Else
                        txt_所在地19.SelectAll()
                    End If
                Else
                    ' Otherwise the focus moves to the next control in tab order, wrapping around
                    ' at the end.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Case Keys.F12
                Btn_F12.PerformClick()
            Case Keys.Escape
                ' A first Esc away from the top returns to row 1; only Esc in row 1's code box
                ' with the page at the top asks whether to close.
                If Me.ActiveControl Is txt_CD00 AndAlso VScrollBar.Value = 0 Then
                    Btn_ESC.PerformClick()
                Else
                    明細格納()
                    VScrollBar.Value = 0
                    txt_CD00.Focus()
                    txt_CD00.SelectAll()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Scrolls by the system's wheel-lines setting per notch of 120 delta, stopping at 0 at the top
    ''' and at the highest Value the scroll bar lets a user reach at the bottom.
    ''' </summary>
    Private Sub M保険者番号_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        明細格納()
        ' One notch up with 3 lines per notch gives 120 × 3 / 120 = 3, moving the top row up by
        ' three; one notch down gives -3.
        Dim ScrlLines As Integer = Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120)
        ' A scroll bar can be moved by the user only up to Maximum - LargeChange + 1, so that is
        ' the lower bound used below.
        Dim MaxValue As Integer = VScrollBar.LargeChange - 1

        If ScrlLines > 0 Then
            If VScrollBar.Value - ScrlLines <= 0 Then
                VScrollBar.Value = 0
            Else
                VScrollBar.Value -= ScrlLines
            End If
        Else
            If VScrollBar.Value + (ScrlLines * -1) >= VScrollBar.Maximum - MaxValue Then
                VScrollBar.Value = VScrollBar.Maximum - MaxValue
            Else
                VScrollBar.Value += (ScrlLines * -1)
            End If
        End If
    End Sub

#Region "TextBoxの動作処理"
    ''' <summary>
    ''' Highlights the box that has the focus and selects its text so typing replaces it;
    ''' TextBox_Leave restores the normal background.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)
        Sender.BackColor = 選択BackColor
        If Sender.GetType Is GetType(TextBox) Then
            Sender.SelectAll()
        End If
    End Sub

    Private Sub TextBox_Leave(ByVal Sender As Object, ByVal e As System.EventArgs)
        Sender.BackColor = SystemColors.Window
    End Sub

    ''' <summary>
    ''' Wired only to the code boxes: only digits and control characters such as Backspace get
    ''' through.
    ''' </summary>
    Private Sub TextBox_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) = False And Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Up and Down move to the same column in the row above or below; at the first or last screen
    ''' row the focus stays put and the page scrolls one row, so new content moves under the cursor.
    ''' </summary>
    Private Sub TextBox_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        'カーソル移動

        If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
            ' The row comes from the name's last two digits, and the column from the name without
            ' them: "txt_所在地07" gives row 7 and the prefix "txt_所在地".
            Dim i As Integer = Integer.Parse(Strings.Right(Sender.Name, 2))    '画面内の行番号
            Dim Ctrls As Object = Nothing
            Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 2)
                Case "txt_CD"       'コード
                    Ctrls = Ctrl_CD
                Case "txt_名称"     '保険者名
                    Ctrls = Ctrl_名称
                Case "txt_所在地"   '所在地
                    Ctrls = Ctrl_所在地
            End Select

            Select Case e.KeyCode
                Case Keys.Up
                    If 0 = i Then
                        Ctrls(0).Focus()
                        If VScrollBar.Value > 0 Then
                            明細格納()
                            VScrollBar.Value -= 1
                        End If
                    Else
                        Ctrls(i - 1).Focus()
                    End If
                Case Keys.Down
                    If 19 = i Then
                        Ctrls(19).Focus()
                        ' This limit, like the Enter handler's, treats Maximum - 19 as the highest
                        ' top row.
                        If VScrollBar.Value < VScrollBar.Maximum - 19 Then
                            明細格納()
                            VScrollBar.Value += 1
                        End If
                    Else
                        Ctrls(i + 1).Focus()
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Limits names to 50 and addresses to 80 bytes in code page 932 (Shift_JIS), in which a
    ''' full-width character takes two bytes, so the limit in characters depends on the mix of
    ''' widths.
    ''' </summary>
    Private Sub TextBox_TextChanged(Sender As Object, e As EventArgs)
        Dim LenCount As Integer
        Dim MaxLen As Integer
        Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 2)
            Case "txt_名称" : MaxLen = 50
            Case "txt_所在地" : MaxLen = 80
            Case Else
        End Select

        '全角対応で「MaxLength」プロパティーが効かない場合、再計算
        LenCount = Encoding.GetEncoding(932).GetByteCount(Sender.Text)
        ' For example, 26 full-width characters count as 52 bytes, more than 50, and decoding the
        ' first 50 bytes keeps 25 of them; the shorter text then re-raises TextChanged and passes
        ' this check.
        If MaxLen < LenCount Then
            Dim sjisByteData As Byte() = Encoding.GetEncoding(932).GetBytes(Sender.Text)
            ' The decoder holds back a lead byte left alone at MaxLen, so a double-byte character
            ' cut there is dropped whole.
            Dim sjisChars(MaxLen - 1) As Char
            Dim CharCount As Integer = Encoding.GetEncoding(932).GetDecoder().GetChars(sjisByteData, 0, MaxLen, sjisChars, 0, False)
            Sender.Text = New String(sjisChars, 0, CharCount)
            ' The caret moves to the end so that typing continues after the cut text.
            Sender.SelectionStart = MaxLen
        End If
    End Sub
#End Region

End Class
