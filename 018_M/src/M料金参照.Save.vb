Imports System.Data.OleDb

Partial Public Class M料金参照
    Inherits System.Windows.Forms.Form

    'コントロールGotFoucs時
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)
        ' Sender is used late-bound, so any control with these properties can share this handler.
        Sender.BackColor = Color.Khaki

        ' The type check is exact, so a control derived from TextBox gets only the colour.
        If Sender.GetType Is GetType(TextBox) Then
            ' A field with IME disabled has all its text selected, and any other field puts the
            ' caret at the end.
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub

    'コントロールLostFoucs時
    Private Sub TextBox_Leave(ByVal Sender As Object, ByVal e As System.EventArgs)
        Sender.BackColor = SystemColors.Window
    End Sub

    '数値フィールドのみ入力許可
    Private Sub TextBox数値_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Only digits and control keys such as Backspace get through, so commas and signs cannot
        ' be typed.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox数値_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Commas are removed while editing and put back by the Validated handler.
        sender.Text = sender.Text.Replace(",", "")
    End Sub

    Private Sub TextBox数値_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A blank field stays blank, and 料金更新 saves it as 0.
        If Not String.IsNullOrEmpty(sender.Text.ToString.Trim()) Then
            Dim 数値 As Decimal = 0
            Decimal.TryParse(sender.Text.Replace(",", ""), 数値)

            ' Text that cannot be parsed becomes 0, and the result gets group separators, so
            ' "12345" becomes "12,345".
            sender.Text = FormatNumber(数値, 0, , , TriState.True)
        End If
    End Sub

    ''' <summary>
    ''' 料金の保存（Shown の逆）：画面の料金を M_鍼灸料金・M_マッサージ料金・M_往療料金・M_管理 へ
    ''' 一つのトランザクションで戻し、端数処理を余白設定.INI [保険請求端数処理] へ書き込む。
    ''' 空欄は 0 として保存する。
    ''' </summary>
    Private Sub Btn_F12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_F12.Click
        If MessageBox.Show("データ保存しますが、よろしいですか？", "保存", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        ' 入力中の欄の書式を確定する
        Me.Validate()

        StatusBarLabel.Text = "料金 保存中..."
        Application.DoEvents()

        Try
            ' All the price updates share one transaction, so a failure leaves none of them saved.
            Module_ALL.OLETxn = Module_ALL.Cnn.BeginTransaction()
            Module_ALL.Cmd.Transaction = Module_ALL.OLETxn

            ' 料金FLG 0 は通常の欄、それ以外は労の欄（読込と同じ振り分け）
            For Each 労 As Boolean In {False, True}
                ' The same screen layout is saved twice: first to rows with 料金FLG 0, then to all
                ' other rows.
                Dim wFLG As String = IIf(労, "料金FLG<>0", "料金FLG=0")
                Dim wH() As TextBox = IIf(労, Ctrl_H労施術, Ctrl_H施術)
                Dim wM() As TextBox = IIf(労, Ctrl_M労施術, Ctrl_M施術)
                Dim wO() As TextBox = IIf(労, Ctrl_O労料金, Ctrl_O料金)

                For 術数 As Integer = 1 To 2
                    ' Each treatment count uses six boxes, so 術数 2 takes wH(6) to wH(11). wH(12)
                    ' is the electro fee and is only passed for 術数 1, with Nothing in its place
                    ' for 術数 2.
                    Dim idx As Integer = (術数 - 1) * 6
                    料金更新("UPDATE [M_鍼灸料金] SET 初回料金=?,通所=?,訪問1=?,訪問2=?,訪問3=?,訪問4=?" &
                             IIf(術数 = 1, ",電療料金=?", "") & " WHERE " & wFLG & " AND 術数=?",
                             wH(idx), wH(idx + 1), wH(idx + 2), wH(idx + 3), wH(idx + 4), wH(idx + 5),
                             IIf(術数 = 1, wH(12), Nothing), 術数)
                Next

                For 部位数 As Integer = 1 To 5
                    ' Each body-part count uses six boxes, so 部位数 3 takes wM(12) to wM(17). Only
                    ' 部位数 1 also writes the three extra fees from wM(30) to wM(32).
                    Dim idx As Integer = (部位数 - 1) * 6
                    If 部位数 = 1 Then
                        料金更新("UPDATE [M_マッサージ料金] SET 初回料金=?,通所=?,訪問1=?,訪問2=?,訪問3=?,訪問4=?,変形徒手料金=?,温罨料金=?,温電料金=? WHERE " & wFLG & " AND 部位数=?",
                                 wM(0), wM(1), wM(2), wM(3), wM(4), wM(5), wM(30), wM(31), wM(32), 部位数)
                    Else
                        料金更新("UPDATE [M_マッサージ料金] SET 初回料金=?,通所=?,訪問1=?,訪問2=?,訪問3=?,訪問4=? WHERE " & wFLG & " AND 部位数=?",
                                 wM(idx), wM(idx + 1), wM(idx + 2), wM(idx + 3), wM(idx + 4), wM(idx + 5), 部位数)
                    End If
                Next

                料金更新("UPDATE [M_往療料金] SET 往療料金=?,特別地域加算=? WHERE " & wFLG & " AND 料金ID=?", wO(0), wO(2), 1)
                料金更新("UPDATE [M_往療料金] SET 往療料金=? WHERE " & wFLG & " AND 料金ID=?", wO(1), 2)
            Next

            料金更新("UPDATE [M_管理] SET 施術報告書交付料=?", txt_交付料)

            ' The INI write happens only after the database commit.
            Module_ALL.OLETxn.Commit()
        Catch ex As Exception
            If Module_ALL.OLETxn IsNot Nothing Then
                Module_ALL.OLETxn.Rollback()
            End If
            ' The parameters of the failed statement are cleared so the shared command starts
            ' empty next time.
            Module_ALL.Cmd.Parameters.Clear()
            StatusBarLabel.Text = ""
            MessageBox.Show("エラーが発生しました。保存処理を中断します。" & vbCrLf & ex.Message, "保存エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        Module_ALL.Cmd.Parameters.Clear()
        ' The command is shared with other screens, so the committed transaction is taken off it.
        Module_ALL.Cmd.Transaction = Nothing

        ' 端数処理（0:切捨 1:切上 2:四捨五入）
        w_RC = Module_ALL.WritePrivateProfileString("保険請求端数処理", "DAY", CStr(comb_端数日.SelectedIndex), Module_ALL.余白INI_Path)
        ' MONTH is written only if DAY succeeded, because the API returns 0 on failure.
        If w_RC <> 0 Then w_RC = Module_ALL.WritePrivateProfileString("保険請求端数処理", "MONTH", CStr(comb_端数月.SelectedIndex), Module_ALL.余白INI_Path)
        StatusBarLabel.Text = ""
        If w_RC = 0 Then
            MessageBox.Show("INIファイル書き込みに失敗しました。(保険請求端数処理)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The prices are already committed at this point, so only the rounding setting is
            ' missing.
            Exit Sub
        End If

        MessageBox.Show("保存が完了しました。", "料金参照", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()
    End Sub

    ''' <summary>
    ''' 一つの UPDATE を実行する。値は ? の順に渡す：TextBox は金額（カンマ除き、空欄は 0）、
    ''' 数値はそのまま、Nothing は飛ばす。
    ''' </summary>
    Private Sub 料金更新(ByVal wSQL As String, ByVal ParamArray 値() As Object)
        ' Parameters are named @P0, @P1 and so on in the order they are added, and OleDb binds
        ' them to the ? marks by that position.
        Module_ALL.Cmd.CommandText = wSQL
        Module_ALL.Cmd.Parameters.Clear()
        For Each v As Object In 値
            If TypeOf v Is TextBox Then
                Dim 金額 As Decimal = 0
                Decimal.TryParse(DirectCast(v, TextBox).Text.Replace(",", ""), 金額)
                ' A blank or unparsable box becomes 0. CInt rounds half to even, so 1234.5 is
                ' stored as 1234.
                Module_ALL.Cmd.Parameters.Add("@P" & Module_ALL.Cmd.Parameters.Count, OleDbType.Integer).Value = CInt(金額)
            ElseIf v IsNot Nothing Then
                ' Values that are not boxes, such as 術数 or 料金ID, are passed as they are. Nothing
                ' adds no parameter, which keeps the count equal to the number of ? marks.
                Module_ALL.Cmd.Parameters.Add("@P" & Module_ALL.Cmd.Parameters.Count, OleDbType.Integer).Value = v
            End If
        Next
        Module_ALL.Cmd.ExecuteNonQuery()
    End Sub
End Class
