''' <summary>
''' Reads the top and left print margins of four entries from the INI file, checks that each one is
''' a number between zero and its entry's limit, and then saves them. Index 0 of each control array
''' is Nothing, so every loop runs from 1 to 4.
''' </summary>
Public Class M余白設定

    Private Sub M余白設定_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'アプリケーションパス取得
        If GetAppPath() = -1 Then
            ' Without the setup path the INI file cannot be found, so the program stops
            ' completely.
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'コントロール配列（1～4 を使用）
        Ctrl_見出 = New Label() {Nothing, lbl_見出1, lbl_見出2, lbl_見出3, lbl_見出4}
        Ctrl_上余白 = New TextBox() {Nothing, txt_上余白1, txt_上余白2, txt_上余白3, txt_上余白4}
        ' The labels supply the entry names that appear in the validation messages.
        Ctrl_左余白 = New TextBox() {Nothing, txt_左余白1, txt_左余白2, txt_左余白3, txt_左余白4}

        INIファイル読込()
    End Sub

    Private Sub M余白設定_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves focus like Tab, and Handled stops the key from reaching the control.
                e.Handled = True
                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.F12
                Btn_F12.PerformClick()
            Case Keys.Escape
                Btn_ESC.PerformClick()
        End Select
    End Sub

    Private Sub M余白設定_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' KeyDown does not stop the Enter character itself, so it is also discarded here to
        ' prevent the beep.
        If e.KeyChar = Chr(13) Then e.Handled = True
    End Sub

    Private Sub Btn_ESC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    Private Sub Btn_F12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_F12.Click
        '上下・左右の余白の合計（データ登録 と同じ値）
        Dim Mongon() As Double = {0, 2, 2, 1.5, 2}
        ' These are the upper limits per entry. Index 0 is unused, so entry 3 allows a top margin
        ' of 0 to 1.5 and a left margin of 0 to 1.5.
        Dim Saigai() As Double = {0, 2, 2, 1.5, 1.5}

        '入力チェック：数値で、0 から合計まで
        For i As Integer = 1 To 4
            ' The check stops at the first bad field, top before left, entry 1 before entry 4.
            If Not 余白チェック(Ctrl_上余白(i), Mongon(i), Ctrl_見出(i).Text & " 上余白") Then Exit Sub
            If Not 余白チェック(Ctrl_左余白(i), Saigai(i), Ctrl_見出(i).Text & " 左余白") Then Exit Sub
        Next

        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        データ登録()

        MessageBox.Show("保存が完了しました。", "余白設定", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    Private Function 余白チェック(ByVal txt As TextBox, ByVal 合計 As Double, ByVal 項目 As String) As Boolean
        'データ登録 は Double.Parse と Decimal.Parse で読むので、両方に通る値だけ受け付ける
        Dim w As Decimal
        Dim d As Double
        ' A value passes only if both parsers accept it and it lies in range, so "1.5" passes with
        ' a limit of 2, while "-0.1" and "abc" fail.
        If Decimal.TryParse(txt.Text, w) AndAlso Double.TryParse(txt.Text, d) AndAlso w >= 0 AndAlso w <= 合計 Then Return True

        ' The limit is shown with two decimals, so 1.5 appears as "1.50".
        MessageBox.Show("[" & 項目 & "]は 0～" & 合計.ToString("0.00") & " の数値で入力してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' Focus goes back to the bad field with its text selected, ready to be typed over.
        txt.Focus()
        txt.SelectAll()
        Return False
    End Function

End Class
