' Edits a master list of insured-card symbol names in an Access database through a page of 40
' label/textbox rows that scrolls over a 120-slot in-memory array. Load opens the database, reads
' the table ordered by code into consecutive slots and draws the page, where the scroll bar's
' value is the array index of the top row. Whatever moves the view or reshapes the array first
' copies the textboxes back into the array with 明細格納, because a redraw overwrites the boxes.
' Saving replaces the whole table inside one transaction, writing each non-blank slot with its
' position as the ID.
Imports System.Text
Imports System.Data.OleDb

Public Class M被保険者証記号

    '=========================================================================================================
    '   クラス   :  M被保険者証記号
    '   説明     :  自動入力で使用可能な被保険者証記号をマスターする画面。主に被保険者証から被保険者証記号を抜き取り登録
    '=========================================================================================================
    '-----------------------------------------------------------------
    '   変数定義
    '-----------------------------------------------------------------
    '画面項目
    Private Ctrl_行() As Label
    ''' <summary>
    ''' Element i of each array is visible row i, filled by GetCtrlIndex; the textbox names end in
    ''' that same two-digit index, which the key and row handlers parse back out.
    ''' </summary>
    Private Ctrl_名称() As TextBox

    ''' <summary>
    ''' A structure, so Array.Copy in the row insert and delete handlers moves the name values
    ''' themselves between slots.
    ''' </summary>
    Private Structure MyResult
        Dim 名称 As String
    End Structure

    ''' <summary>
    ''' 120 slots, three pages of 40; slot index equals scroll value plus row, and a blank name
    ''' marks an empty slot that saving skips.
    ''' </summary>
    Private Mデータ(119) As MyResult

    Private Sub M被保険者証記号_Frm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '--------------------------------------------------------------------
        '   処理説明 :   対象データを表示
        '   　引数   :   Nothing
        '   戻り値   :   Nothing
        '--------------------------------------------------------------------
        Dim i As Integer

        ' Under high contrast the selected-box colour follows the system highlight colour.
        If SystemInformation.HighContrast = True Then
            選択BackColor = SystemColors.Highlight
        End If

        ' Shows and paints the form before the slower INI and database work so the status bar
        ' messages are visible.
        Me.Show()
        Application.DoEvents()

        'セットアップパス取得
        If GetAppPath() = -1 Then
            ' End terminates the whole application, not only this form.
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'INIファイルよりデータフォルダ名取得
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        Dim DATA_NAME As New StringBuilder
        ' The capacity is passed as the buffer size, so it caps how much of the INI value is read.
        DATA_NAME.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", DATA_NAME, DATA_NAME.Capacity, 環境INI_Path)
        ' An empty result means the key was missing, and no database path can be built without it.
        If String.IsNullOrEmpty(DATA_NAME.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()
        Try
            ' The database file is found under DATA_Path plus the folder name read from the INI
            ' file.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & DATA_NAME.ToString & "\鍼フォニー.dat;Jet OLEDB:Database Password=<PASSWORD>;")
            Cnn.Open()
            ' This one command object is reused for every later query and for the save
            ' transaction.
            Cmd = Cnn.CreateCommand
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        'コントロールインデックス割り当て
        Call GetCtrlIndex()

        'イベントハンドラ追加
        For i = 0 To Ctrl_名称.Length() - 1
            ' All 40 name boxes share these handlers, which find their row from the sender's name.
            AddHandler Ctrl_名称(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_名称(i).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_名称(i).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_名称(i).Leave, AddressOf TextBox_Leave
        Next

        '値取得・表示
        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        Application.DoEvents()

        'ローカル変数を初期化
        For i = 0 To Mデータ.Length() - 1
            ' Slots start as empty strings so unfilled slots show blank and the Trim calls in the
            ' save loop have a string to work on.
            Mデータ(i).名称 = ""
        Next

        i = 0
        Cmd.CommandText = "SELECT * FROM [M_被保険者証記号] ORDER BY 被保険者証記号ｺｰﾄﾞ"
        Rdr = Cmd.ExecuteReader()
        ' Rows fill slots 0, 1, 2… in code order, so a record's position on screen comes from its
        ' code order, not its stored ID.
        Do Until Rdr.Read = False
            Mデータ(i).名称 = Rdr("被保険者証記号名").ToString
            i = i + 1
        Loop
        Rdr.Close()

        '画面描画
        If VScrollBar.Value = 0 Then
            ' Assigning 0 when the value is already 0 raises no ValueChanged, so the redraw is
            ' called directly.
            VScrollBar_ValueChanged(VScrollBar, Nothing)
        Else
            VScrollBar.Value = 0
        End If
        StatusBarLabel.Text = ""
    End Sub

    Private Sub M被保険者証記号_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        'IMEオフにしてからオンにする
        txt_名称00.ImeMode = Windows.Forms.ImeMode.Off
        txt_名称00.ImeMode = Windows.Forms.ImeMode.Hiragana
    End Sub

    Private Sub M被保険者証記号_KeyDown(Sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        '--------------------------------------------------------------------
        '   処理説明 :   フォームレベルのキーは本ルーチンで処理
        '   　引数   :   e as KeyEventArgs
        '   戻り値   :   Nothing
        '--------------------------------------------------------------------
        Select Case e.KeyCode
            Case Keys.Enter
                '現在のコントロールによりフォーカス移動先を変える
                e.Handled = True
                ' Enter on the bottom row scrolls the page by one instead of leaving the grid,
                ' keeping focus on the bottom box.
                If Me.ActiveControl Is txt_名称39 Then
                    ' Same bound as the Down key: if Maximum is 119, scrolling stops at value 80,
                    ' where row 39 shows slot 119.
                    If VScrollBar.Maximum > VScrollBar.Value + 39 Then
                        '次の画面表示
                        Call 明細格納()
                        VScrollBar.Value += 1
                        txt_名称39.Focus()
                        txt_名称39.SelectAll()
                    Else
                        txt_名称39.SelectAll()
                    End If
                Else
                    ' Any other control moves to the next tab stop, wrapping around at the end.
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If

            Case Keys.F12   'データ保存
                Call Btn_F12.PerformClick()

            Case Keys.Escape    '終了
                ' Only Escape in the first box of the top page asks to close; elsewhere it saves
                ' the page and returns there, so a second Escape prompts.
                If Me.ActiveControl Is txt_名称00 AndAlso VScrollBar.Value = 0 Then
                    Call Btn_ESC.PerformClick()
                Else
                    Call 明細格納()
                    VScrollBar.Value = 0
                    txt_名称00.Focus()
                    txt_名称00.SelectAll()
                End If
        End Select
    End Sub

    Private Sub M被保険者証記号_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        '--------------------------------------------------------------------
        '   処理説明 :  マウスホイールによるスクロール処理
        '   　引数   :  Nothing
        '   戻り値   :  Nothing
        '--------------------------------------------------------------------
        Dim vMove As Integer    'スクロール値
        Dim LargeChange As Integer  'LargeChange - 1の値

        Call 明細格納()

        'マウスヘール１クリックに対するスクロール数量取得
        vMove = Math.Floor((e.Delta * SystemInformation.MouseWheelScrollLines / 120))
        LargeChange = VScrollBar.LargeChange - 1

        ' e.Delta is 120 per notch, so with 3 lines per notch one notch up gives vMove 3 and one
        ' notch down gives -3; positive moves toward the top.
        If vMove > 0 Then
            If VScrollBar.Value - vMove <= 0 Then
                VScrollBar.Value = 0
            Else
                VScrollBar.Value -= vMove
            End If
        Else
            ' Maximum minus (LargeChange - 1) is the highest value the scroll bar itself lets the
            ' user reach, so the wheel stops at the same place.
            If VScrollBar.Value + Math.Abs(vMove) >= VScrollBar.Maximum - LargeChange Then
                VScrollBar.Value = VScrollBar.Maximum - LargeChange
            Else
                VScrollBar.Value += Math.Abs(vMove)
            End If
        End If
    End Sub

    Private Sub M被保険者証記号_Frm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'オブジェクト開放
        If Cmd IsNot Nothing Then Cmd.Dispose()
        If Cnn IsNot Nothing Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()
    End Sub

    Private Sub GetCtrlIndex()
        '--------------------------------------------------------------------
        '   処理説明 :  行内コントロールをインデックス化
        '   　引数   :  Nothing
        '   戻り値   :  Nothing
        '--------------------------------------------------------------------
        ReDim Ctrl_行(39)
        ' ReDim with 39 gives 40 elements, indexes 0 to 39.
        ReDim Ctrl_名称(39)

        Ctrl_行(0) = lbl_行00
        Ctrl_行(1) = lbl_行01
        Ctrl_行(2) = lbl_行02
        Ctrl_行(3) = lbl_行03
        Ctrl_行(4) = lbl_行04
        Ctrl_行(5) = lbl_行05
        Ctrl_行(6) = lbl_行06
        Ctrl_行(7) = lbl_行07
        Ctrl_行(8) = lbl_行08
        Ctrl_行(9) = lbl_行09
        Ctrl_行(10) = lbl_行10
        Ctrl_行(11) = lbl_行11
        Ctrl_行(12) = lbl_行12
        Ctrl_行(13) = lbl_行13
        Ctrl_行(14) = lbl_行14
        Ctrl_行(15) = lbl_行15
        Ctrl_行(16) = lbl_行16
        Ctrl_行(17) = lbl_行17
        Ctrl_行(18) = lbl_行18
        Ctrl_行(19) = lbl_行19
        Ctrl_行(20) = lbl_行20
        Ctrl_行(21) = lbl_行21
        Ctrl_行(22) = lbl_行22
        Ctrl_行(23) = lbl_行23
        Ctrl_行(24) = lbl_行24
        Ctrl_行(25) = lbl_行25
        Ctrl_行(26) = lbl_行26
        Ctrl_行(27) = lbl_行27
        Ctrl_行(28) = lbl_行28
        Ctrl_行(29) = lbl_行29
        Ctrl_行(30) = lbl_行30
        Ctrl_行(31) = lbl_行31
        Ctrl_行(32) = lbl_行32
        Ctrl_行(33) = lbl_行33
        Ctrl_行(34) = lbl_行34
        Ctrl_行(35) = lbl_行35
        Ctrl_行(36) = lbl_行36
        Ctrl_行(37) = lbl_行37
        Ctrl_行(38) = lbl_行38
        Ctrl_行(39) = lbl_行39

        Ctrl_名称(0) = txt_名称00
        Ctrl_名称(1) = txt_名称01
        Ctrl_名称(2) = txt_名称02
        Ctrl_名称(3) = txt_名称03
        Ctrl_名称(4) = txt_名称04
        Ctrl_名称(5) = txt_名称05
        Ctrl_名称(6) = txt_名称06
        Ctrl_名称(7) = txt_名称07
        Ctrl_名称(8) = txt_名称08
        Ctrl_名称(9) = txt_名称09
        Ctrl_名称(10) = txt_名称10
        Ctrl_名称(11) = txt_名称11
        Ctrl_名称(12) = txt_名称12
        Ctrl_名称(13) = txt_名称13
        Ctrl_名称(14) = txt_名称14
        Ctrl_名称(15) = txt_名称15
        Ctrl_名称(16) = txt_名称16
        Ctrl_名称(17) = txt_名称17
        Ctrl_名称(18) = txt_名称18
        Ctrl_名称(19) = txt_名称19
        Ctrl_名称(20) = txt_名称20
        Ctrl_名称(21) = txt_名称21
        Ctrl_名称(22) = txt_名称22
        Ctrl_名称(23) = txt_名称23
        Ctrl_名称(24) = txt_名称24
        Ctrl_名称(25) = txt_名称25
        Ctrl_名称(26) = txt_名称26
        Ctrl_名称(27) = txt_名称27
        Ctrl_名称(28) = txt_名称28
        Ctrl_名称(29) = txt_名称29
        Ctrl_名称(30) = txt_名称30
        Ctrl_名称(31) = txt_名称31
        Ctrl_名称(32) = txt_名称32
        Ctrl_名称(33) = txt_名称33
        Ctrl_名称(34) = txt_名称34
        Ctrl_名称(35) = txt_名称35
        Ctrl_名称(36) = txt_名称36
        Ctrl_名称(37) = txt_名称37
        Ctrl_名称(38) = txt_名称38
        Ctrl_名称(39) = txt_名称39
    End Sub
    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        '終了確認
        If MessageBox.Show("終了しますが、よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
        Me.Close()
    End Sub

    Private Sub Btn_F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_F12.Click
        '保存確認
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        '現在明細を格納
        Call 明細格納()

        'データ保存処理
        Dim i As Integer

        StatusBarLabel.Text = "被保険者証記号データ 保存中..."
        Application.DoEvents()

        Try
            'トランザクション開始
            OLETxn = Cnn.BeginTransaction()
            Cmd.Transaction = OLETxn

            'データ削除（一旦すべてのデータを削除する方針とする）
            Cmd.CommandText = "DELETE FROM [M_被保険者証記号]"
            ' Everything is deleted and rewritten, so the table ends up holding exactly the
            ' non-blank slots.
            Cmd.ExecuteNonQuery()

            'データ追加
            Cmd.CommandText = "INSERT INTO [M_被保険者証記号] VALUES(@ID,@名称)"
            Cmd.Parameters.Clear()
            ' OleDb binds parameters by position, so the Add order must match the order of the
            ' VALUES list and the table's two columns.
            Cmd.Parameters.Add("@ID", OleDbType.Integer)
            Cmd.Parameters.Add("@名称", OleDbType.VarChar)
            For i = 0 To Mデータ.Length() - 1
                With Mデータ(i)
                    If String.IsNullOrEmpty(.名称.Trim) = False Then
                        ' The ID is the slot position plus one, so blanks leave gaps: names in
                        ' slots 0 and 2 are saved with IDs 1 and 3.
                        Cmd.Parameters("@ID").Value = i + 1
                        Cmd.Parameters("@名称").Value = .名称.Trim
                        Cmd.ExecuteNonQuery()
                    End If
                End With
            Next

            OLETxn.Commit()
        Catch ex As Exception
            ' After a failure the table is rolled back and the form stays open with the edited
            ' array intact, so the user can retry.
            If OLETxn Is Nothing = False Then OLETxn.Rollback()
            StatusBarLabel.Text = ""
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            Exit Sub
        End Try

        StatusBarLabel.Text = ""

        'お知らせ
        MessageBox.Show("保存が完了しました。", "被保険者証記号", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' A successful save closes the form.
        Me.Close()
    End Sub

    Private Sub Btn_行挿入_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_行挿入.Click
        Dim iTarget As Integer  'アクティブコントロールのインデックス
        Dim iTargetMdata As Integer ' MDATAのインデックス

        Call 明細格納()

        '行挿入を行うMDATAインデックス取得
        iTarget = Integer.Parse(Microsoft.VisualBasic.Right(Me.ActiveControl.Name, 2))
        ' For row 3 at scroll value 10 the slot is 13; Array.Copy copies overlapping ranges
        ' correctly, moving slots 13–118 to 14–119, so the old slot 119 is dropped and slot 13 is
        ' then blanked.
        iTargetMdata = iTarget + VScrollBar.Value

        '対象以降の配列を後ろに１つずつずらしブランクを１つ作る
        Array.Copy(Mデータ, iTargetMdata, Mデータ, iTargetMdata + 1, Mデータ.Length() - iTargetMdata - 1)

        'ブランク格納後再表示
        Mデータ(iTargetMdata).名称 = ""
        ' Redraws without storing first, since the boxes still show the layout from before the
        ' shift.
        VScrollBar_ValueChanged(VScrollBar, e)

        'アクティブは維持
        Me.ActiveControl.Focus()
    End Sub

    Private Sub Btn_行削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_行削除.Click
        Dim iTarget As Integer  'アクティブコントロールのインデックス
        Dim iTargetMdata As Integer ' MDATAのインデックス

        '行削除を行うか確認
        If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            ' Declining keeps focus on the box the user was in.
            Me.ActiveControl.Focus()    'Activeを戻す
            Exit Sub
        End If

        Call 明細格納()

        '行削除を行うMDATAインデックス取得
        iTarget = Integer.Parse(Microsoft.VisualBasic.Right(Me.ActiveControl.Name, 2))
        ' For row 3 at scroll value 10, slots 14–119 move to 13–118 and the duplicated last slot
        ' 119 is then blanked.
        iTargetMdata = iTarget + VScrollBar.Value

        '対象以降の配列を前に１つずつずらし対象を詰める
        Array.Copy(Mデータ, iTargetMdata + 1, Mデータ, iTargetMdata, Mデータ.Length() - iTargetMdata - 1)

        '最終行にブランク格納後再表示
        Mデータ(Mデータ.Length() - 1).名称 = ""
        VScrollBar_ValueChanged(VScrollBar, e)

        'アクティブは維持
        Me.ActiveControl.Focus()
    End Sub

    ''' <summary>
    ''' Writes the 40 visible boxes into slots Value to Value+39; it must run before Value changes
    ''' or the array is reshaped, or edits on the page are lost.
    ''' </summary>
    Private Sub 明細格納()
        '--------------------------------------------------------------------
        '   処理説明 :  現在テキストボックスにある値をローカル変数に格納する
        '   　引数   :  Nothing
        '   戻り値   :  Nothing
        '--------------------------------------------------------------------
        Dim i As Integer

        For i = 0 To Ctrl_名称.Length() - 1
            Mデータ(VScrollBar.Value + i).名称 = Ctrl_名称(i).Text.Trim
        Next
    End Sub

    Private Sub VScrollBar_ValueChanged(sender As System.Object, e As System.EventArgs) Handles VScrollBar.ValueChanged
        '--------------------------------------------------------------------
        '   処理説明 :  スクロールバー値変更時にイベントトリガー
        '               明細を再描画する
        '   　引数   :  Nothing
        '   戻り値   :  Nothing
        '--------------------------------------------------------------------
        Dim i As Integer

        ' Clears every box first, then fills each row from the slot at the current offset.
        For i = 0 To Ctrl_名称.Length() - 1
            Ctrl_名称(i).Text = ""
        Next

        For i = 0 To Ctrl_行.Length() - 1
            ' Labels show 1-based slot numbers: at value 10, row 0 shows 11.
            Ctrl_行(i).Text = i + VScrollBar.Value + 1
            With Mデータ(i + VScrollBar.Value)
                ' Assigning Text raises TextChanged, so loaded names are also cut to the byte
                ' limit.
                Ctrl_名称(i).Text = .名称
            End With
        Next

    End Sub

    ''' <summary>
    ''' Scroll is raised before the bar takes its new value, so the boxes are stored into the slots
    ''' of the old offset before ValueChanged redraws.
    ''' </summary>
    Private Sub VScrollBar_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar.Scroll
        Call 明細格納()
    End Sub

    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)
        '--------------------------------------------------------------------
        '   処理説明 :  TextBoxの背景色を選択色にする
        '   　引数   :  イベントの発行元
        '   戻り値   :  Nothing
        '--------------------------------------------------------------------
        Sender.BackColor = 選択BackColor
        ' Sender is late-bound; only a TextBox gets its text selected on entry.
        If Sender.GetType Is GetType(TextBox) Then
            Sender.SelectAll()
        End If
    End Sub

    Private Sub TextBox_Leave(ByVal Sender As Object, ByVal e As System.EventArgs)
        '--------------------------------------------------------------------
        '   処理説明 :  TextBoxの背景色を白色に戻す
        '   　引数   :  イベントの発行元
        '   戻り値   :  Nothing
        '--------------------------------------------------------------------
        Sender.BackColor = System.Drawing.SystemColors.Window
    End Sub

    Private Sub TextBox_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        '--------------------------------------------------------------------
        '   処理説明 :  TextBoxキーダウン処理（上下キー）
        '   　引数   :  イベントの発行元
        '   戻り値   :  Nothing
        '--------------------------------------------------------------------
        If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
            Dim cCtrl As Object = Nothing
            Dim iRow As Integer
            ' The row comes from the last two characters of the control name, for example 07 from
            ' txt_名称07.
            Dim sRow As String = Microsoft.VisualBasic.Right(Sender.Name, 2)
            iRow = Integer.Parse(sRow)

            Dim sTypeName As String = Mid(Sender.Name, 1, Len(Sender.Name) - 2)
            ' Only name boxes set cCtrl; the name boxes are the only controls given this handler.
            If sTypeName = "txt_名称" Then cCtrl = Ctrl_名称

            '上キー
            Select Case e.KeyCode
                Case Keys.Up
                    ' Up on the top row keeps focus there and scrolls the page up by one if not
                    ' already at the top.
                    If iRow = 0 Then        '0行目
                        cCtrl(0).Focus()
                        If VScrollBar.Value > 0 Then
                            Call 明細格納()
                            VScrollBar.Value -= 1
                        End If
                    Else
                        cCtrl(iRow - 1).Focus()
                    End If
                Case Keys.Down
                    If iRow = 39 Then   '39行目
                        cCtrl(39).Focus()
                        ' Down on the bottom row scrolls only while row 39 is below slot Maximum.
                        If VScrollBar.Value < VScrollBar.Maximum - 39 Then
                            Call 明細格納()
                            VScrollBar.Value += 1
                        End If
                    Else
                        cCtrl(iRow + 1).Focus()
                    End If
            End Select
        End If
    End Sub

    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        '現在テキストの長さ取得
        Dim sTypeName As String = Mid(Sender.Name, 1, Len(Sender.Name) - 2)
        Dim iMaxLen As Integer
        If sTypeName = "txt_名称" Then iMaxLen = 10

        ' Code page 932 is Shift_JIS, so half-width characters count one byte and full-width
        ' characters two.
        Dim iTextLen As Integer = Encoding.GetEncoding(932).GetByteCount(Sender.Text)
        If iMaxLen < iTextLen Then
            '制限値を超える場合サイズの最大値までに収まる文字をテキストボックスに設定
            ' The limit counts bytes in code page 932, where a full-width character takes two
            ' bytes. Six full-width characters make 12 bytes and are cut to the whole characters
            ' within the first 10 bytes, which is five characters. Setting Text raises TextChanged
            ' again, but that second pass is within the limit and stops.
            Dim sText As String = Sender.Text
            Dim iCut As Integer = 0
            ' Grows the cut one character at a time while the prefix still fits: nine half-width
            ' characters then a full-width one make 11 bytes and are cut to the nine.
            Do While iCut < sText.Length AndAlso Encoding.GetEncoding(932).GetByteCount(sText.Substring(0, iCut + 1)) <= iMaxLen
                iCut += 1
            Loop
            Sender.Text = sText.Substring(0, iCut)
            ' Moves the caret to index 10 so typing continues after the kept text.
            Sender.SelectionStart = iMaxLen
        End If
    End Sub

End Class
