' Handles input for the condition part of an injury sheet form, which is a Windows Forms form. It
' toggles the reason box between a collapsed and an expanded size, and colours check boxes and
' option buttons blue when they are chosen. The generic text box handlers work on any TextBox
' passed as the sender: they set the caret or select all text on entry, trim text to a byte limit
' in code page 932, and accept only digits. The byte limits are looked up by the control's name.
Partial Public Class 傷病シート
    Inherits System.Windows.Forms.Form

    Private Sub 状態記入書_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 状態_必要な理由.KeyDown
        Select Case e.KeyCode
            ' F4 switches between two sizes. When the box is exactly as tall as its label, it is
            ' collapsed and grows to 状態記入書Height aligned with Panelマッサージ, and BringToFront keeps
            ' it above the controls it now covers; otherwise it shrinks back onto the label.
            Case Keys.F4
                If 状態_必要な理由.Height = lbl_状態記入書.Height Then
                    状態_必要な理由.Height = 状態記入書Height
                    状態_必要な理由.Top = Panelマッサージ.Top
                    状態_必要な理由.BringToFront()
                Else
                    状態_必要な理由.Top = lbl_状態記入書.Top
                    状態_必要な理由.Height = lbl_状態記入書.Height
                End If
        End Select
    End Sub

    Private Sub 状態記入書_LostFocus(sender As Object, e As EventArgs) Handles 状態_必要な理由.LostFocus
        ' Leaving the box collapses it only when it is at the expanded height, so an already
        ' collapsed box is left alone.
        If 状態_必要な理由.Height = 状態記入書Height Then
            状態_必要な理由.Top = lbl_状態記入書.Top
            状態_必要な理由.Height = lbl_状態記入書.Height
        End If
    End Sub
    Private Sub chk_筋麻痺_CheckedChanged(sender As Object, e As EventArgs) Handles 状態_chk_関節拘縮.CheckedChanged, 状態_chk_筋麻痺.CheckedChanged
        ' sender is late-bound, so this works for any control with Checked and ForeColor members.
        If sender.Checked = True Then
            sender.ForeColor = Color.MediumBlue
        Else
            sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
    Private Sub Opt_評価有り_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles 状態_Opt_評価有り.CheckedChanged, 状態_Opt_評価無し.CheckedChanged
        状態_Opt_評価有り.ForeColor = SystemColors.ControlText
        状態_Opt_評価無し.ForeColor = SystemColors.ControlText

        ' Both colours are reset first, so only the selected option is blue; 状態_改善変化 can be edited
        ' only while 評価有り is chosen.
        If 状態_Opt_評価有り.Checked = True Then
            状態_Opt_評価有り.ForeColor = Color.MediumBlue
            状態_改善変化.Enabled = True
        Else
            状態_Opt_評価無し.ForeColor = Color.MediumBlue
            状態_改善変化.Enabled = False
        End If
    End Sub

    Private Sub TextBox_Enter(Sender As Object, e As EventArgs)

        ' The type check is exact, so subclasses of TextBox are skipped; text boxes with the IME
        ' disabled get select-all, and the others put the caret at the end.
        If Sender.GetType Is GetType(TextBox) Then
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub
    Private Sub TextBox_TextChanged(sender As Object, e As EventArgs)
        ' The byte trimming below runs only when MaxLength is zero or less.
        If sender.MaxLength > 0 Then
            Exit Sub
        End If
        Dim strMojiSuu As Integer
        Select Case sender.Name
            Case Is = "発病年", "発病月", "発病日"
                strMojiSuu = 6
            Case Is = "傷病名"
                strMojiSuu = 60
            Case Is = "傷病名その他"
                strMojiSuu = 30
            Case Is = "傷病名付記"
                strMojiSuu = 10
            Case Is = "症状"
                strMojiSuu = 80
            Case Is = "業務上その他"
                strMojiSuu = 12
            Case Is = "経過等1", "経過等2", "施術録備考", "同意住所"
                strMojiSuu = 80
            Case Is = "同意医師名", "同意フリガナ"
                strMojiSuu = 20
            Case Is = "レセプト摘要"
                strMojiSuu = 600
            Case Is = "状態_症状その他"
                strMojiSuu = 22
            Case Is = "状態_必要な理由"
                strMojiSuu = 600
            Case Else
                strMojiSuu = 50
        End Select
        ' For example, with a limit of 6, four double-byte characters count as 8 bytes and exceed
        ' it. Only the first 6 bytes are decoded, giving 3 characters. Because flush is False, a
        ' double-byte character cut in half is held in the decoder rather than emitted. The chars
        ' buffer cannot overflow, since each character takes at least one byte.
        Dim num As Integer = System.Text.Encoding.GetEncoding(932).GetByteCount(sender.Text)
        If strMojiSuu < num Then
            Dim str As Byte() = System.Text.Encoding.GetEncoding(932).GetBytes(sender.Text)
            Dim chars(strMojiSuu - 1) As Char
            Dim cnt As Integer = System.Text.Encoding.GetEncoding(932).GetDecoder().GetChars(str, 0, strMojiSuu, chars, 0, False)
            ' Assigning Text raises TextChanged again, but the shortened text is within the limit,
            ' so the second pass changes nothing.
            sender.Text = New String(chars, 0, cnt)
            sender.SelectionStart = strMojiSuu
        End If
    End Sub
    Private Sub TextBox数値_KeyPress(sender As Object, e As KeyPressEventArgs)
        '数字、バックスペースキー以外は無効にする
        If Not Char.IsDigit(e.KeyChar) AndAlso
           Not Char.IsControl(e.KeyChar) Then
            '入力された文字を無効にする
            e.Handled = True
        End If
    End Sub
End Class
