' Edits the per-insurer print settings by keeping every setting row in the in-memory array Mデータ
' and showing 20 of them at a time in fixed rows of controls. VScrollBar.Value is the array index
' of the first visible row. Every action that moves that window first calls 明細格納 to copy the 20
' visible rows back into the array, then changes Value so that VScrollBar_ValueChanged repaints
' the rows. Saving validates the whole array and then replaces the database table inside one
' transaction. All row handlers find their row through the Ctrl_ arrays and the two-digit suffix
' of the control name, so GetCtrlIndex has to run before any of them fires.
Option Explicit On

Imports System.Data.OleDb

Partial Public Class M印刷設定
  Inherits System.Windows.Forms.Form

#Region " 構造体 "

  '印刷設定 1行分（委任 -1=未選択）
  Private Structure MyResult
    Public CD As String
    Public 名称 As String
    ''' <summary>
    ''' Holds the combo box SelectedIndex directly, so it is -1 whenever nothing is chosen.
    ''' </summary>
    Public 委任 As Integer
    ''' <summary>
    ''' Stored as 1 for checked and 0 otherwise; the display treats only the value 1 as checked.
    ''' </summary>
    Public 総括票 As Integer
  End Structure

#End Region

#Region " フォームイベント "


  ''' <summary>
  ''' The order matters: find the paths, read the INI file, open the connection, build the control
  ''' arrays, attach handlers, load the rows, then paint the first page.
  ''' </summary>
  Private Sub M印刷設定_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' Only in high-contrast mode is the row highlight replaced by the system highlight colour;
    ' otherwise 選択BackColor keeps whatever value it already has.
    If SystemInformation.HighContrast = True Then
      選択BackColor = SystemColors.Highlight
    End If

    ' The form is shown and DoEvents is pumped here and after each status change so the status bar
    ' text is painted while the slow steps run.
    Me.Show()
    Application.DoEvents()

    'アプリケーションパスの取得
    If GetAppPath() = -1 Then
      ' After Close, End stops the whole process, so nothing later in Load runs.
      MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Me.Close()
      End
    End If

    StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
    Application.DoEvents()

    'INIファイルからの情報取得
    Dim sData As New System.Text.StringBuilder
    ' The buffer capacity is also the size passed to the call, so the INI value is cut to 9
    ' characters plus the terminator; an empty default means a missing key ends the program.
    sData.Capacity = 10
    GetPrivateProfileString("DATASOURCE", "NAME", "", sData, sData.Capacity, 環境INI_Path)
    If String.IsNullOrEmpty(sData.ToString) Then
      MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Me.Close()
      End
    End If

    'DBへの接続
    StatusBarLabel.Text = "データベース接続中..."
    Application.DoEvents()
    Try
      ' The database path is plain concatenation with no separator added, so DATA_Path must
      ' already end where the INI folder name can follow.
      Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;" _
                                 & "DATA SOURCE=" & DATA_Path & sData.ToString & "\鍼フォニー.dat;" _
                                 & "Jet OLEDB:Database Password=<DB_PASSWORD>;")
      Cnn.Open()
      ' This single command is shared by every query and by the save, so each user clears or
      ' replaces its Parameters and CommandText first.
      Cmd = Cnn.CreateCommand
    Catch ex As Exception
      MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Me.Close()
      End
    End Try

    'コントロール配列作成
    Call GetCtrlIndex()

    Dim i&
    For i = 0 To 19
      AddHandler Ctrl_CD(i).Enter, AddressOf TextBox_Enter
      AddHandler Ctrl_CD(i).KeyDown, AddressOf TextBox_KeyDown
      AddHandler Ctrl_CD(i).KeyPress, AddressOf TextBox_KeyPress
      AddHandler Ctrl_CD(i).Leave, AddressOf TextBox_Leave
      ' CD boxes get two KeyDown handlers: TextBox_KeyDown handles the arrow keys and
      ' txt_CD_KeyDown handles F1.
      AddHandler Ctrl_CD(i).KeyDown, AddressOf txt_CD_KeyDown
      AddHandler Ctrl_CD(i).TextChanged, AddressOf txt_CD_TextChanged
      AddHandler Ctrl_CD(i).Validating, AddressOf txt_CD_Validating

      AddHandler Ctrl_委任(i).Enter, AddressOf TextBox_Enter
      ' Combo boxes only get Delete handling; they have no arrow-key row movement and no digit
      ' filter.
      AddHandler Ctrl_委任(i).KeyDown, AddressOf ComboBox_KeyDown
      AddHandler Ctrl_委任(i).Leave, AddressOf TextBox_Leave

      AddHandler Ctrl_総括票(i).Enter, AddressOf TextBox_Enter
      AddHandler Ctrl_総括票(i).KeyDown, AddressOf TextBox_KeyDown
      AddHandler Ctrl_総括票(i).Leave, AddressOf TextBox_Leave
      AddHandler Ctrl_総括票(i).CheckedChanged, AddressOf chk_総括票_CheckedChanged
    Next

    'TabIndex設定
    Dim j&
    ' Tab order goes CD, 委任, 総括票 with a step of 4 per row and j+2 left unused; for example, row 1
    ' gets 4, 5 and 7.
    For i = 0 To 19
      Ctrl_CD(i).TabIndex = j
      Ctrl_委任(i).TabIndex = j + 1
      Ctrl_総括票(i).TabIndex = j + 3
      j = j + 4
    Next

    StatusBarLabel.Text = "登録データ読込中...しばらくお待ち下さい"
    Application.DoEvents()

    Dim r&

    '明細初期化
    For i = 0 To 499
      ' Every entry is reset so rows beyond the loaded data show blank, with 委任 -1 meaning
      ' unselected.
      With Mデータ(i)
        .CD = ""
        .名称 = ""
        .委任 = -1
        .総括票 = 0
      End With
    Next

    '************************
    'データリードして明細に格納
    '************************
    r = 0
    ' Sorting by length first makes numeric codes of text type order by magnitude, so "99" comes
    ' before "100".
    Cmd.CommandText = "SELECT * FROM [Q_M印刷設定] ORDER BY LEN(保険者番号),保険者番号"
    Rdr = Cmd.ExecuteReader
    ' Records fill consecutive entries from 0 in query order.
    Do Until Not Rdr.Read
      With Mデータ(r)
        .CD = Rdr("保険者番号")
        .名称 = Rdr("保険者名").ToString
        .委任 = Rdr("委任代理人")
        .総括票 = Rdr("総括票")
      End With
      r = r + 1
    Loop
    Rdr.Close()

    ' Assigning 0 when Value is already 0 raises no ValueChanged, so the painter is called
    ' directly in that case.
    If VScrollBar.Value = 0 Then
      Call VScrollBar_ValueChanged(VScrollBar, Nothing)
    Else
      VScrollBar.Value = 0
    End If
    StatusBarLabel.Text = ""
    txt_CD00.Focus()

  End Sub

  Private Sub M印刷設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

    Select Case e.KeyCode

      ' Enter acts like Tab; on the last row's checkbox it instead scrolls one row so input can
      ' continue downward.
      Case Keys.Enter
        e.Handled = True
        If Me.ActiveControl Is chk_総括票19 Then
          ' Stops once the window's last row is the highest reachable index; for example, with
          ' Maximum 499 and Value 480, 499 <= 499 and nothing scrolls.
          If VScrollBar.Maximum <= VScrollBar.Value + 19 Then
            Exit Select
          End If
          Call 明細格納()
          VScrollBar.Value += 1
          txt_CD19.Focus()
          txt_CD19.SelectAll()
        Else
          Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

      Case Keys.F12
        Btn_F12.PerformClick()

      Case Keys.Escape
        ' Escape asks to close only from the first CD box on the top page; anywhere else it saves
        ' the visible rows and jumps back to the top.
        If Me.ActiveControl Is txt_CD00 AndAlso VScrollBar.Value = 0 Then
          Btn_ESC.PerformClick()
        Else
          Call 明細格納()
          VScrollBar.Value = 0
          txt_CD00.Focus()
          txt_CD00.SelectAll()
        End If

    End Select

  End Sub

  Private Sub M印刷設定_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

    Call 明細格納()
    ' One wheel notch gives a Delta of 120, so with 3 scroll lines dlt is 3; a positive delta
    ' moves toward the top, and -120 gives -3, which moves down.
    Dim dlt As Integer = Math.Floor(e.Delta * SystemInformation.MouseWheelScrollLines / 120)
    ' With LargeChange 20 the lower clamp is Maximum - 19, the largest Value that the scrollbar
    ' itself allows, which still leaves 20 array entries below the first row.
    Dim lpos As Integer = VScrollBar.LargeChange - 1

    If dlt > 0 Then
      If VScrollBar.Value - dlt <= 0 Then
        VScrollBar.Value = 0
      Else
        VScrollBar.Value -= dlt
      End If
    Else
      If VScrollBar.Value + Math.Abs(dlt) >= VScrollBar.Maximum - lpos Then
        VScrollBar.Value = VScrollBar.Maximum - lpos
      Else
        VScrollBar.Value += Math.Abs(dlt)
      End If
    End If

  End Sub

  Private Sub M印刷設定_Frm_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    '各種オブジェクト破棄
    If Cmd IsNot Nothing Then Cmd.Dispose()
    If Cnn IsNot Nothing Then
      Cnn.Close()
      Cnn.Dispose()
    End If
    Me.Dispose()

  End Sub

#End Region

#Region " ユーザー定義プロシージャ "

  ''' <summary>
  ''' Maps the designer controls with suffixes 00 to 19 onto array indexes; the handlers rely on
  ''' each suffix being equal to its index.
  ''' </summary>
  Private Sub GetCtrlIndex()

    Dim i&

    'CD・委任・総括票(Label)・総括票(チェックボックス)コントロール取得
    ReDim Ctrl_行(19)
    ReDim Ctrl_CD(19)
    ReDim Ctrl_名称(19)
    ReDim Ctrl_委任(19)
    ReDim Ctrl_総括票(19)
    ReDim Ctrl_総括票lbl(19)

    For i = 0 To 19

      Select Case i
        Case 0
          Ctrl_行(i) = lbl_行00
          Ctrl_CD(i) = txt_CD00
          Ctrl_名称(i) = lbl_名称00
          Ctrl_委任(i) = Cmb_委任00
          Ctrl_総括票(i) = chk_総括票00
          Ctrl_総括票lbl(i) = lbl_総括票00
        Case 1
          Ctrl_行(i) = lbl_行01
          Ctrl_CD(i) = txt_CD01
          Ctrl_名称(i) = lbl_名称01
          Ctrl_委任(i) = Cmb_委任01
          Ctrl_総括票(i) = chk_総括票01
          Ctrl_総括票lbl(i) = lbl_総括票01
        Case 2
          Ctrl_行(i) = lbl_行02
          Ctrl_CD(i) = txt_CD02
          Ctrl_名称(i) = lbl_名称02
          Ctrl_委任(i) = Cmb_委任02
          Ctrl_総括票(i) = chk_総括票02
          Ctrl_総括票lbl(i) = lbl_総括票02
        Case 3
          Ctrl_行(i) = lbl_行03
          Ctrl_CD(i) = txt_CD03
          Ctrl_名称(i) = lbl_名称03
          Ctrl_委任(i) = Cmb_委任03
          Ctrl_総括票(i) = chk_総括票03
          Ctrl_総括票lbl(i) = lbl_総括票03
        Case 4
          Ctrl_行(i) = lbl_行04
          Ctrl_CD(i) = txt_CD04
          Ctrl_名称(i) = lbl_名称04
          Ctrl_委任(i) = Cmb_委任04
          Ctrl_総括票(i) = chk_総括票04
          Ctrl_総括票lbl(i) = lbl_総括票04
        Case 5
          Ctrl_行(i) = lbl_行05
          Ctrl_CD(i) = txt_CD05
          Ctrl_名称(i) = lbl_名称05
          Ctrl_委任(i) = Cmb_委任05
          Ctrl_総括票(i) = chk_総括票05
          Ctrl_総括票lbl(i) = lbl_総括票05
        Case 6
          Ctrl_行(i) = lbl_行06
          Ctrl_CD(i) = txt_CD06
          Ctrl_名称(i) = lbl_名称06
          Ctrl_委任(i) = Cmb_委任06
          Ctrl_総括票(i) = chk_総括票06
          Ctrl_総括票lbl(i) = lbl_総括票06
        Case 7
          Ctrl_行(i) = lbl_行07
          Ctrl_CD(i) = txt_CD07
          Ctrl_名称(i) = lbl_名称07
          Ctrl_委任(i) = Cmb_委任07
          Ctrl_総括票(i) = chk_総括票07
          Ctrl_総括票lbl(i) = lbl_総括票07
        Case 8
          Ctrl_行(i) = lbl_行08
          Ctrl_CD(i) = txt_CD08
          Ctrl_名称(i) = lbl_名称08
          Ctrl_委任(i) = Cmb_委任08
          Ctrl_総括票(i) = chk_総括票08
          Ctrl_総括票lbl(i) = lbl_総括票08
        Case 9
          Ctrl_行(i) = lbl_行09
          Ctrl_CD(i) = txt_CD09
          Ctrl_名称(i) = lbl_名称09
          Ctrl_委任(i) = Cmb_委任09
          Ctrl_総括票(i) = chk_総括票09
          Ctrl_総括票lbl(i) = lbl_総括票09
        Case 10
          Ctrl_行(i) = lbl_行10
          Ctrl_CD(i) = txt_CD10
          Ctrl_名称(i) = lbl_名称10
          Ctrl_委任(i) = Cmb_委任10
          Ctrl_総括票(i) = chk_総括票10
          Ctrl_総括票lbl(i) = lbl_総括票10
        Case 11
          Ctrl_行(i) = lbl_行11
          Ctrl_CD(i) = txt_CD11
          Ctrl_名称(i) = lbl_名称11
          Ctrl_委任(i) = Cmb_委任11
          Ctrl_総括票(i) = chk_総括票11
          Ctrl_総括票lbl(i) = lbl_総括票11
        Case 12
          Ctrl_行(i) = lbl_行12
          Ctrl_CD(i) = txt_CD12
          Ctrl_名称(i) = lbl_名称12
          Ctrl_委任(i) = Cmb_委任12
          Ctrl_総括票(i) = chk_総括票12
          Ctrl_総括票lbl(i) = lbl_総括票12
        Case 13
          Ctrl_行(i) = lbl_行13
          Ctrl_CD(i) = txt_CD13
          Ctrl_名称(i) = lbl_名称13
          Ctrl_委任(i) = Cmb_委任13
          Ctrl_総括票(i) = chk_総括票13
          Ctrl_総括票lbl(i) = lbl_総括票13
        Case 14
          Ctrl_行(i) = lbl_行14
          Ctrl_CD(i) = txt_CD14
          Ctrl_名称(i) = lbl_名称14
          Ctrl_委任(i) = Cmb_委任14
          Ctrl_総括票(i) = chk_総括票14
          Ctrl_総括票lbl(i) = lbl_総括票14
        Case 15
          Ctrl_行(i) = lbl_行15
          Ctrl_CD(i) = txt_CD15
          Ctrl_名称(i) = lbl_名称15
          Ctrl_委任(i) = Cmb_委任15
          Ctrl_総括票(i) = chk_総括票15
          Ctrl_総括票lbl(i) = lbl_総括票15
        Case 16
          Ctrl_行(i) = lbl_行16
          Ctrl_CD(i) = txt_CD16
          Ctrl_名称(i) = lbl_名称16
          Ctrl_委任(i) = Cmb_委任16
          Ctrl_総括票(i) = chk_総括票16
          Ctrl_総括票lbl(i) = lbl_総括票16
        Case 17
          Ctrl_行(i) = lbl_行17
          Ctrl_CD(i) = txt_CD17
          Ctrl_名称(i) = lbl_名称17
          Ctrl_委任(i) = Cmb_委任17
          Ctrl_総括票(i) = chk_総括票17
          Ctrl_総括票lbl(i) = lbl_総括票17
        Case 18
          Ctrl_行(i) = lbl_行18
          Ctrl_CD(i) = txt_CD18
          Ctrl_名称(i) = lbl_名称18
          Ctrl_委任(i) = Cmb_委任18
          Ctrl_総括票(i) = chk_総括票18
          Ctrl_総括票lbl(i) = lbl_総括票18
        Case 19
          Ctrl_行(i) = lbl_行19
          Ctrl_CD(i) = txt_CD19
          Ctrl_名称(i) = lbl_名称19
          Ctrl_委任(i) = Cmb_委任19
          Ctrl_総括票(i) = chk_総括票19
          Ctrl_総括票lbl(i) = lbl_総括票19
      End Select

    Next

  End Sub

  Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click

    If MessageBox.Show("終了しますが、よろしいですか？", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

    Me.Close()

  End Sub

  Private Sub Btn_F12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_F12.Click

    ' ValidateChildren runs txt_CD_Validating on the enabled tab-stop boxes, so an unknown code
    ' still on screen stops the save before the confirmation.
    If Me.ValidateChildren(ValidationConstraints.Enabled Or ValidationConstraints.TabStop) = False Then Exit Sub

    '確認メッセージ
    If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

    ' Edits on the current page exist only in the controls until this copy, so checking without it
    ' would miss them.
    Call 明細格納()

    Dim i As Integer
    Dim j As Integer
    For i = 0 To 499

      With Mデータ(i)

        ' A row with no CD, no 委任 and no 総括票 counts as blank and is neither checked nor saved.
        If String.IsNullOrEmpty(.CD.Trim) AndAlso .委任 < 0 AndAlso .総括票 <= 0 Then Continue For

        'エラーチェック
        If String.IsNullOrEmpty(.名称.Trim) Then
          MessageBox.Show("[保険者番号]を確認してください。(" & i + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
          GoTo no_gyou
        End If
        If .委任 < 0 Then
          MessageBox.Show("[委任／支払機関]を確認してください。(" & i + 1 & "行目)", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
          GoTo no_gyou
        End If
        '重複チェック
        For j = 0 To i - 1
          If .CD = Mデータ(j).CD Then
            MessageBox.Show("[印刷設定]が重複しています。確認してください。" & vbCrLf & "（" & j + 1 & "行目 － " & i + 1 & "行目）", "エラー", _
                    MessageBoxButtons.OK, MessageBoxIcon.Warning)
            GoTo no_gyou
          End If
        Next
      End With

      Continue For

' Scrolls so the faulty entry is visible and focuses its CD box; the array already holds the
' screen rows, so nothing is lost by changing Value here.
no_gyou:
      '該当する行へ
      If i < 20 Then
        VScrollBar.Value = 0
        j = i
      Else
        ' The page start is the row rounded down to a multiple of 20; for example, row index 45
        ' gives 先頭行 40 and on-screen row 5.
        Dim 先頭行 As Integer = Int(i / 20) * 20
        Me.VScrollBar.Value = 先頭行
        j = i - 先頭行
      End If
      Ctrl_CD(j).Focus()
      Ctrl_CD(j).SelectAll()
      Exit Sub

    Next

    StatusBarLabel.Text = "印刷設定データ 保存中..."
    Application.DoEvents()


    'トランザクション
    Try
      ' Delete-all followed by re-insert runs inside one transaction, so any failure rolls back to
      ' the previous table contents.
      OLETxn = Cnn.BeginTransaction()
      Cmd.Transaction = OLETxn

      '入力済データ 全削除
      Cmd.CommandText = "DELETE FROM [M_印刷設定]"
      Cmd.ExecuteNonQuery()

      '新規データ追加
      Cmd.CommandText = "INSERT INTO [M_印刷設定](保険者番号,委任代理人,総括票) " _
                      & "VALUES(@CD,@委任,@総括表)"
      Cmd.Parameters.Clear()
      Cmd.Parameters.Add("@CD", OleDbType.VarChar)
      Cmd.Parameters.Add("@委任", OleDbType.Integer)
      Cmd.Parameters.Add("@総括表", OleDbType.Integer)
      For i = 0 To 499
        With Mデータ(i)
          ' Entries with an empty CD passed validation only when they had no other data, so
          ' skipping them drops only blank rows.
          If String.IsNullOrEmpty(.CD.Trim) Then Continue For
          Cmd.Parameters("@CD").Value = .CD.Trim
          Cmd.Parameters("@委任").Value = .委任
          Cmd.Parameters("@総括表").Value = .総括票
          Cmd.ExecuteNonQuery()
        End With
      Next

      'トランザクションコミット
      OLETxn.Commit()
      StatusBarLabel.Text = ""
      MessageBox.Show("保存が完了しました。", "印刷設定", MessageBoxButtons.OK, MessageBoxIcon.Information)
      ' The form closes only after a successful commit; on failure it stays open with the edits
      ' still in the array.
      Me.Close()

    Catch ex As Exception
      'トランザクションロールバック
      If OLETxn IsNot Nothing Then OLETxn.Rollback()

      MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Err.Clear()
    End Try
    StatusBarLabel.Text = ""

  End Sub

  Private Sub Btn_行削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_行削除.Click

    If MessageBox.Show("行削除しますが、よろしいですか？", "行削除", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
      Me.ActiveControl.Focus()
      Exit Sub
    End If

    Call 明細格納()

    ' The array row is the last two characters of the focused control name plus the scroll offset;
    ' for example, focus in txt_CD03 with Value 40 gives entry 43.
    Dim i As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Me.ActiveControl.Name, 2))
    Dim r As Integer = VScrollBar.Value + i

    '以降の行を詰める
    Array.Copy(Mデータ, r + 1, Mデータ, r, Mデータ.Length - r - 1)
    Mデータ(Mデータ.Length - 1).CD = ""
    Mデータ(Mデータ.Length - 1).名称 = ""
    Mデータ(Mデータ.Length - 1).委任 = -1
    Mデータ(Mデータ.Length - 1).総括票 = 0

    ' Value does not change, so the painter is called directly to show the shifted rows.
    Call VScrollBar_ValueChanged(VScrollBar, e)
    Me.ActiveControl.Focus()

  End Sub

  ''' <summary>
  ''' Writes the 20 visible rows into the array at the current offset, so callers must run it before
  ''' changing Value or the edits are overwritten on repaint.
  ''' </summary>
  Private Sub 明細格納()

    Dim i&
    For i = 0 To 19
      With Mデータ(VScrollBar.Value + i)
        .CD = Ctrl_CD(i).Text.Trim
        .名称 = Ctrl_名称(i).Text.Trim
        .委任 = Ctrl_委任(i).SelectedIndex
        .総括票 = IIf(Ctrl_総括票(i).Checked, 1, 0)
      End With
    Next

  End Sub

  ''' <summary>
  ''' 検索結果CD is cleared before the dialog opens, so an empty value afterwards means no code was
  ''' chosen and the box stays unchanged.
  ''' </summary>
  Private Sub txt_CD_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    Select Case e.KeyCode
      Case Keys.F1 '検索
        検索結果CD = ""
        Using frmSearch As New M保険者番号Dialog
          frmSearch.ShowDialog(Me)
          frmSearch.Dispose()
        End Using
        Application.DoEvents()
        If String.IsNullOrEmpty(検索結果CD.Trim) Then Exit Sub
        ' Setting Text raises TextChanged, which clears the name, so the lookup runs again when
        ' focus leaves the box.
        Sender.Text = 検索結果CD
        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
    End Select

  End Sub

  ''' <summary>
  ''' Clearing the name on every edit is what tells the Validating handler that a lookup is needed.
  ''' </summary>
  Private Sub txt_CD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    Dim i As Integer = Integer.Parse(Microsoft.VisualBasic.Right(sender.Name, 2))
    Ctrl_名称(i).Text = ""

  End Sub

  Private Sub txt_CD_Validating(ByVal Sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    Dim i As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Sender.Name, 2))
    If String.IsNullOrEmpty(Sender.Text.Trim) Then Exit Sub
    ' A name already present means the code was looked up or loaded with the row, so the database
    ' is not queried again.
    If String.IsNullOrEmpty(Ctrl_名称(i).Text) = False Then Exit Sub

    Dim S As String
    Cmd.Parameters.Clear()
    ' The one @CD parameter serves both queries; if the first table has no match, the second table
    ' supplies the name, built as name(municipality).
    Cmd.Parameters.AddWithValue("@CD", CStr(Sender.Text))
    Cmd.CommandText = "SELECT 保険者名 FROM [M_保険者番号] WHERE 保険者番号=@CD"
    S = Convert.ToString(Cmd.ExecuteScalar)
    If String.IsNullOrEmpty(S) Then
      Cmd.CommandText = "SELECT 保険者名+'('+市町村名+')' AS 名称 FROM [M_保険者番号（後期高齢者）] WHERE 保険者番号=@CD"
      S = Convert.ToString(Cmd.ExecuteScalar)
    End If
    Cmd.Parameters.Clear()
    If String.IsNullOrEmpty(S) Then
      MessageBox.Show("該当する[保険者番号]は登録されていません。", "保険者番号 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
      ' Cancelling keeps focus in the box until a known code is entered or the box is cleared.
      e.Cancel = True
      Sender.SelectAll()
      Exit Sub
    End If

    Ctrl_名称(i).Text = S

  End Sub

  Private Sub chk_総括票_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

    If Sender.Checked = True Then
      ' A checked box is shown in red text.
      Sender.ForeColor = Color.Red
    Else
      Sender.ForeColor = SystemColors.WindowText
    End If

  End Sub

  '明細表示
  Private Sub VScrollBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VScrollBar.ValueChanged

    Dim i&
    ' Every row is cleared first, then refilled from the array; the CD must be set before the
    ' name, because setting the CD clears the name through TextChanged.
    For i = 0 To 19
      Ctrl_CD(i).Text = ""
      Ctrl_名称(i).Text = ""
      Ctrl_委任(i).SelectedIndex = -1
      Ctrl_総括票(i).Checked = False
    Next
    For i = 0 To 19
      ' The row label shows the 1-based array position; for example, with Value 40 the first row
      ' reads 41.
      Ctrl_行(i).Text = i + VScrollBar.Value + 1
      With Mデータ(i + VScrollBar.Value)
        Ctrl_CD(i).Text = .CD
        Ctrl_名称(i).Text = .名称
        Ctrl_委任(i).SelectedIndex = .委任
        Ctrl_総括票(i).Checked = IIf(.総括票 = 1, True, False)
      End With
    Next

  End Sub

  Private Sub VScrollBar_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar.Scroll

    ' Scroll is raised before Value takes the new position, so the visible rows are stored at the
    ' old offset before the repaint.
    Call 明細格納()

  End Sub

  '数値入力チェック
  Private Sub TextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    ' Only digits and control characters such as Backspace get through to the box.
    If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
      e.Handled = True
    End If
  End Sub

  '上下カーソルキー押下時フォーカス移動
  Private Sub TextBox_KeyDown(ByVal Sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    If e.KeyCode <> Keys.Up AndAlso e.KeyCode <> Keys.Down Then Exit Sub

    Dim i As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Sender.Name, 2))
    Dim Ctrls As Control()
    ' The column is picked from the name prefix, so arrow keys move within the checkbox column or
    ' otherwise within the CD column.
    If Mid(Sender.Name, 1, Len(Sender.Name) - 2) = "chk_総括票" Then
      Ctrls = Ctrl_総括票
    Else
      Ctrls = Ctrl_CD
    End If

    Select Case e.KeyCode
      Case Keys.Up
        ' On the top row, focus stays in place and the window scrolls up one row after the visible
        ' rows are stored.
        If i = 0 Then
          Ctrls(0).Focus()
          If VScrollBar.Value > 0 Then
            Call 明細格納()
            VScrollBar.Value -= 1
          End If
        Else
          Ctrls(i - 1).Focus()
        End If
      Case Keys.Down
        If i = 19 Then
          Ctrls(19).Focus()
          ' Maximum - 19 matches the wheel clamp when LargeChange is 20, so the last window still
          ' has 20 entries.
          If VScrollBar.Value < VScrollBar.Maximum - 19 Then
            Call 明細格納()
            VScrollBar.Value += 1
          End If
        Else
          Ctrls(i + 1).Focus()
        End If
    End Select

  End Sub

  'Delキーで委任の選択を解除
  Private Sub ComboBox_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
    Select Case e.KeyCode
      Case Keys.Delete
        ' Clearing the selection stores 委任 as -1 on the next 明細格納, which marks the row as
        ' unselected for validation.
        Sender.SelectedIndex = -1
    End Select
  End Sub

  Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)

    Dim i As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Sender.Name, 2))

    ' Highlights the whole row of the focused control; the combo box itself is not recoloured.
    Ctrl_CD(i).BackColor = 選択BackColor
    Ctrl_名称(i).BackColor = 選択BackColor
    Ctrl_総括票(i).BackColor = 選択BackColor
    Ctrl_総括票lbl(i).BackColor = 選択BackColor

    ' The exact type comparison means only TextBoxes get their text selected on entry.
    If Sender.GetType Is GetType(TextBox) Then Sender.SelectAll()

  End Sub

  Private Sub TextBox_Leave(ByVal Sender As Object, ByVal e As System.EventArgs)

    Dim i As Integer = Integer.Parse(Microsoft.VisualBasic.Right(Sender.Name, 2))

    Ctrl_CD(i).BackColor = SystemColors.Window
    ' The name label goes back to the Control colour, unlike the input controls, which return to
    ' the Window colour.
    Ctrl_名称(i).BackColor = SystemColors.Control
    Ctrl_総括票(i).BackColor = SystemColors.Window
    Ctrl_総括票lbl(i).BackColor = SystemColors.Window

  End Sub

#End Region

End Class
