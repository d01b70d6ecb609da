' Lets the user edit a list of up to 120 names. The names come from table M_傷病 rows with 鍼灸FLG=0,
' and 40 of them show at a time in fixed text boxes that scroll over an in-memory array. Load
' opens the database, binds the 40 label and text box pairs into arrays, fills Mデータ in 傷病ID order
' and paints the visible window. Each action that scrolls or shifts rows first calls 明細格納 to copy
' the boxes back into Mデータ at the current offset, and only then repaints through
' VScrollBar_ValueChanged. Skipping that copy loses edits. Saving replaces all 鍼灸FLG=0 rows inside
' one transaction.
Imports System.Data.OleDb
Imports System.Text

Public Class M傷病名
    Inherits System.Windows.Forms.Form
    'コントロール配列 M:傷病名        Ctrl_行(0～39),Ctrl_名称(0～39)
    Dim Ctrl_行() As System.Windows.Forms.Label
    Dim Ctrl_名称() As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Slot number is VScrollBar.Value plus the box index. An empty string marks an unused slot,
    ''' and saving skips such slots.
    ''' </summary>
    Dim Mデータ(119) As MyResult             'レイアウト制御データ用構造体    120件
    Private Structure MyResult
        Dim 名称 As String             '名称
    End Structure

    Private Sub M傷病名_Frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ハイコントラスト ON 対応
        If SystemInformation.HighContrast = True Then
            選択BackColor = SystemColors.Highlight
        End If

        ' Showing the form and pumping messages here lets the window and status text paint before
        ' the INI read and the database load.
        Me.Show()
        Application.DoEvents()

        'アプリケーションパス取得
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'INIファイルから データベース設定・環境設定を行う
        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()
        '利用施術所名 取得
        'iniファイル名
        Dim DA_Name As New StringBuilder()
        ' The capacity is the buffer size handed to GetPrivateProfileString, so it caps the length
        ' of the NAME value read. An empty result (missing key or file) ends the program.
        DA_Name.Capacity = 10

        GetPrivateProfileString("DATASOURCE", "NAME", "", DA_Name, DA_Name.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(DA_Name.ToString) = True Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'データベース初期設定
        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()
        Try
            ' The database file lives in a folder built from DATA_Path plus the INI NAME value.
            ' Any failure to open it shows the message and ends the application.
            Cnn = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & DATA_Path & DA_Name.ToString & "\鍼フォニー.dat;Jet OLEDB:Database Password=<DB_PASSWORD>;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        'Ctrl_行,Ctrl_名称コントロール配列を作成（インデックスセット）
        GetCtrlIndex()

        'イベントハンドラセット
        For ix As Integer = 0 To 39
            ' Handlers are attached only after GetCtrlIndex, because the loop indexes Ctrl_名称.
            AddHandler Ctrl_名称(ix).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_名称(ix).KeyDown, AddressOf TextBox_KeyDown
            AddHandler Ctrl_名称(ix).TextChanged, AddressOf TextBox_TextChanged
            AddHandler Ctrl_名称(ix).Leave, AddressOf TextBox_Leave
        Next

        'データベースから全件抽出
        StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
        Application.DoEvents()

        '一旦初期化
        For ix As Integer = 0 To 119
            Mデータ(ix).名称 = ""
        Next

        ' Rows fill slots from 0 upward in 傷病ID order. The stored IDs are not kept, so gaps in IDs
        ' disappear on load.
        Dim wINIX As Integer = 0
        Cmd.CommandText = "SELECT * FROM [M_傷病] WHERE 鍼灸FLG=0 ORDER BY 傷病ID"
        Rdr = Cmd.ExecuteReader()
        While Rdr.Read()
            Mデータ(wINIX).名称 = Rdr("傷病名").ToString
            wINIX = wINIX + 1
        End While
        Rdr.Close()

        'データグリッドにテーブルクラス配列の一部を表示
        If VScrollBar.Value = 0 Then
            ' Assigning 0 when Value is already 0 raises no ValueChanged, so the repaint is called
            ' directly in that case.
            VScrollBar_ValueChanged(VScrollBar, Nothing)
        Else
            VScrollBar.Value = 0
        End If

        StatusBarLabel.Text = ""
    End Sub

    Private Sub M傷病名_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Shown
        ' Setting Off first guarantees the property really changes, so Hiragana takes effect on
        ' the first box when the form appears.
        txt_名称00.ImeMode = ImeMode.Off
        txt_名称00.ImeMode = ImeMode.Hiragana
    End Sub

    Private Sub M傷病名_KeyDown(Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter is consumed here. In the last box it scrolls the list one row while room
                ' remains, keeping focus there. Elsewhere it moves focus to the next control in
                ' tab order, wrapping at the end.
                e.Handled = True
                If ActiveControl Is txt_名称39 Then
                    If VScrollBar.Maximum > VScrollBar.Value + 39 Then
                        '明細クラスに格納
                        明細格納()

                        'データグリッドを一行スクロール
                        VScrollBar.Value += 1

                        txt_名称39.Focus()
                        txt_名称39.SelectAll()
                    Else
                        txt_名称39.SelectAll()
                    End If
                Else
                    Me.SelectNextControl(ActiveControl, True, True, True, True)
                End If
            Case Keys.F12
                Btn_F12.PerformClick()
            Case Keys.Escape
                ' Escape asks to close only when the top box has focus at the top of the list.
                ' Otherwise it stores the edits and jumps back to row 1.
                If ActiveControl Is txt_名称00 AndAlso VScrollBar.Value = 0 Then
                    Btn_ESC.PerformClick()
                Else
                    明細格納()
                    VScrollBar.Value = 0
                    txt_名称00.Focus()
                    txt_名称00.SelectAll()
                End If
        End Select
    End Sub

    Private Sub M傷病名_MouseWheel(sender As Object, e As MouseEventArgs) Handles MyBase.MouseWheel
        Dim wLine As Integer

        '明細クラスに格納
        Call 明細格納()

        '現在の明細行が表示されるようにデータグリッドをスクロール
        wLine = Int(e.Delta * SystemInformation.MouseWheelScrollLines / 120)
        If wLine > 0 Then
            'マイナス
            If VScrollBar.Value - wLine > 0 Then
                VScrollBar.Value -= wLine
            Else
                VScrollBar.Value = 0
            End If
        Else
            'プラス
            If VScrollBar.Value + Math.Abs(wLine) < VScrollBar.Maximum - (VScrollBar.LargeChange - 1) Then
                VScrollBar.Value += Math.Abs(wLine)
            Else
                VScrollBar.Value = VScrollBar.Maximum - (VScrollBar.LargeChange - 1)
            End If
        End If
    End Sub

    Private Sub M傷病名_Frm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        'データベース コマンドオブジェクト開放
        If Not (Cmd Is Nothing) Then
            Cmd.Dispose()
        End If

        'データベース切断
        If Not (Cnn Is Nothing) Then
            Cnn.Close()
            Cnn.Dispose()
        End If
        Me.Dispose()
    End Sub

    'コントロール配列を作成（インデックスセット）
    Private Sub GetCtrlIndex()
        ' Each array index equals the two-digit suffix of its control's name. TextBox_KeyDown and
        ' the row insert and delete handlers rely on this when they parse Right(Name, 2).
        ReDim Ctrl_行(39)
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

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        '取り消し
        If MessageBox.Show("終了しますが、よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        Me.Close()
        Exit Sub
    End Sub

    Private Sub Btn_F12_Click(sender As Object, e As EventArgs) Handles Btn_F12.Click
        '保存
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        '明細クラスに格納
        明細格納()

        'DBへの格納
        StatusBarLabel.Text = "傷病名データ 保存中..."
        Application.DoEvents()

        Try
            ' Delete and inserts share one transaction, so a failure part way leaves the table as
            ' it was.
            OLETxn = Cnn.BeginTransaction
            Cmd.Transaction = OLETxn

            '鍼灸FLGが1(鍼灸)のレコードは保持されている
            'データベース更新
            Cmd.CommandText = "DELETE FROM [M_傷病] WHERE 鍼灸FLG=0"
            Cmd.ExecuteNonQuery()

            ' OLE DB binds parameters by the order they are added, not by name. @ID must therefore
            ' stay first to match the column order in VALUES.
            Cmd.CommandText = "INSERT INTO [M_傷病] VALUES(@ID,@名称,0)"    '鍼灸フラグは0(柔道整復)
            Cmd.Parameters.Clear()
            Cmd.Parameters.Add("@ID", OleDbType.Integer)
            Cmd.Parameters.Add("@名称", OleDbType.VarChar)

            Dim ix As Integer
            For ix = 0 To 119
                With Mデータ(ix)
                    If String.IsNullOrEmpty(.名称.Trim) = False Then
                        ' IDs come from slot position, so slot 0 becomes 10. If only slots 0 and 2
                        ' are filled, they are saved as 10 and 12.
                        Cmd.Parameters("@ID").Value = ix + 10
                        Cmd.Parameters("@名称").Value = .名称.Trim
                        Cmd.ExecuteNonQuery()
                    End If
                End With
            Next

            OLETxn.Commit()
        Catch ex As Exception
            If Not (OLETxn Is Nothing) Then
                ' After a rollback the form stays open, and the edits remain in Mデータ for another
                ' try.
                OLETxn.Rollback()
            End If
            StatusBarLabel.Text = ""

            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Err.Clear()
            Exit Sub
        End Try

        StatusBarLabel.Text = ""
        MessageBox.Show("保存が完了しました。", "傷病名", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
        Exit Sub
    End Sub

    Private Sub Btn_行挿入_Click(sender As Object, e As EventArgs) Handles Btn_行挿入.Click
        '行挿入
        Dim wIX As Integer
        Dim wNO As Integer

        '明細クラスに格納
        明細格納()

        ' The focused box's suffix plus the scroll offset gives the absolute slot. For example,
        ' Value 5 with txt_名称03 focused gives slot 8.
        wIX = Integer.Parse(Microsoft.VisualBasic.Right(ActiveControl.Name, 2))
        wNO = VScrollBar.Value + wIX

        ' Slots wNO to 118 move down one place and the old slot 119 is dropped. Array.Copy handles
        ' the overlapping copy within the same array correctly, and the freed slot is then
        ' blanked.
        Array.Copy(Mデータ, wNO, Mデータ, wNO + 1, Mデータ.Length - wNO - 1)
        Mデータ(wNO).名称 = ""

        VScrollBar_ValueChanged(VScrollBar, e)
        ActiveControl.Focus()
    End Sub

    Private Sub Btn_行削除_Click(sender As Object, e As EventArgs) Handles Btn_行削除.Click
        '行削除
        Dim wIX As Integer
        Dim wNO As Integer

        If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                           MessageBoxDefaultButton.Button2) = DialogResult.No Then
            ActiveControl.Focus()
            Exit Sub
        End If

        '明細クラスに格納
        明細格納()

        wIX = Integer.Parse(Microsoft.VisualBasic.Right(ActiveControl.Name, 2))
        wNO = VScrollBar.Value + wIX

        ' Slots after wNO move up one place over the deleted one. The last slot is then blanked
        ' because its old value now sits one place higher as well.
        Array.Copy(Mデータ, wNO + 1, Mデータ, wNO, Mデータ.Length - wNO - 1)
        Mデータ(Mデータ.Length - 1).名称 = ""

        VScrollBar_ValueChanged(VScrollBar, e)
        ActiveControl.Focus()
    End Sub

    Private Sub 明細格納()
        Dim ix As Integer
        For ix = 0 To 39
            ' Values are trimmed, so names made only of spaces become empty and are skipped on
            ' save.
            Mデータ(VScrollBar.Value + ix).名称 = Ctrl_名称(ix).Text.Trim()
        Next
    End Sub

    Private Sub VScrollBar_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles VScrollBar.ValueChanged
        '明細クラスより表示

        Dim ix As Integer
        For ix = 0 To 39
            Ctrl_名称(ix).Text = ""
        Next

        For ix = 0 To 39
            ' Row labels show the 1-based absolute slot number, so they follow the scrolling.
            Ctrl_行(ix).Text = ix + VScrollBar.Value + 1

            With Mデータ(ix + VScrollBar.Value)
                Ctrl_名称(ix).Text = .名称
            End With
        Next
    End Sub

    ''' <summary>
    ''' Scroll is raised while Value still holds the old offset. The boxes are therefore stored at
    ''' their old slots before ValueChanged repaints them at the new offset.
    ''' </summary>
    Private Sub VScrollBar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar.Scroll
        '明細クラスに格納
        Call 明細格納()
    End Sub

    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal E As System.EventArgs)
        'フォーカスを受け取った時の処理
        Sender.BackColor = 選択BackColor

        ' Only text boxes get their contents selected on entry; other senders just get the
        ' highlight color.
        If Sender.GetType Is GetType(TextBox) Then
            'テキストのすべてを選択状態とする
            Sender.SelectAll()
        End If
    End Sub

    Private Sub TextBox_Leave(ByVal Sender As Object, ByVal E As System.EventArgs)
        'フォーカスを失った時の処理
        Sender.BackColor = System.Drawing.SystemColors.Window
    End Sub

    Private Sub TextBox_KeyDown(ByVal Sender As Object, ByVal e As KeyEventArgs)
        '矢印キーで移動
        If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
            ' Up and Down move focus between neighbouring boxes. At the top or bottom box the list
            ' scrolls one row instead, after storing the edits, while focus stays in the edge box.
            Dim ix As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Sender.Name, 2))
            Dim wTBX As Object = Nothing
            Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 2)
                Case "txt_名称"
                    wTBX = Ctrl_名称
            End Select

            Select Case e.KeyCode
                Case Keys.Up
                    If ix = 0 Then
                        '一つ上の項目へ
                        wTBX(0).Focus()

                        'データグリッドを１行上へスクロール
                        If VScrollBar.Value > 0 Then
                            '明細クラスに格納
                            Call 明細格納()
                            VScrollBar.Value -= 1
                        End If
                        Exit Sub
                    Else
                        wTBX(ix - 1).Focus()
                        Exit Sub
                    End If
                Case Keys.Down
                    ' Scrolling down stops once Value reaches Maximum-39, so that the last box
                    ' maps to slot Maximum.
                    If ix = 39 Then
                        '一つ下の項目へ
                        wTBX(39).Focus()

                        'データグリッドを１行下へスクロール
                        If VScrollBar.Value < VScrollBar.Maximum - 39 Then
                            '明細クラスに格納
                            Call 明細格納()
                            VScrollBar.Value += 1
                        End If
                        Exit Sub
                    Else
                        wTBX(ix + 1).Focus()
                        Exit Sub
                    End If
            End Select
        End If
    End Sub

    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal E As System.EventArgs)
        '全角/半角含めて桁数チェックを行う
        Dim ZenHan As Integer
        Dim MojiSu As Integer
        Dim wS As String

        wS = Mid(Sender.Name, 1, Len(Sender.Name) - 2)
        Select Case wS
            Case "txt_名称"
                ZenHan = 50
        End Select

        ' Length is measured in code page 932 bytes, where full-width characters count 2 and
        ' half-width count 1. For example, 26 full-width characters make 52 bytes, over the 50
        ' limit. The loop stops at wCut 25, which is 50 bytes, so the text is cut to 25
        ' characters.
        MojiSu = System.Text.Encoding.GetEncoding(932).GetByteCount(Sender.Text)
        If ZenHan < MojiSu Then
            Dim wCut As Integer = 0
            Do While System.Text.Encoding.GetEncoding(932).GetByteCount(Sender.Text.Substring(0, wCut + 1)) <= ZenHan
                wCut += 1
            Loop
            Sender.Text = Sender.Text.Substring(0, wCut)
            ' Assigning Text raises TextChanged again, but the shortened text is within the limit,
            ' so no further cut happens. The caret position is clamped to the text length, which
            ' leaves it at the end.
            Sender.SelectionStart = ZenHan
        End If
    End Sub

End Class
