' Provides the progress-notes box and house-call grid handlers for the treatment calendar form. F4
' toggles the notes box between its normal place and an enlarged, bold layout, and leaving the box
' restores the normal layout. Notes are limited to 800 bytes in code page 932. The grid can be
' switched between two heights and is filled from a 16-slot array. Two shared text-box handlers
' either select all the text or move the caret to the end, and let through only digits and control
' keys.
Imports System.Text

Partial Public Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    Private Sub 経過所見_KeyDown(Sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles 経過所見.KeyDown
        Select Case e.KeyCode
            Case Keys.F4
                ' The box counts as enlarged whenever its Top differs from the notes label's Top.
                ' Enlarging moves it up to the weekday label and grows its height by the same
                ' amount, so its bottom edge stays in place.
                If 経過所見.Top = lbl_経過所見.Top Then
                    経過所見.Top = lbl_曜日.Top
                    経過所見.Height += lbl_経過所見.Top - lbl_曜日.Top
                    経過所見.Font = New Font(経過所見.Font.Name, 経過所見.Font.Size + 2, FontStyle.Bold)
                Else
                    経過所見.Top = lbl_経過所見.Top
                    経過所見.Height = lbl_経過所見.Height
                    経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular)
                End If
        End Select
    End Sub

    Private Sub 経過所見_LostFocus(sender As Object, e As System.EventArgs) Handles 経過所見.LostFocus
        ' This is the same restore as the F4 path, so focus never leaves the box while it is
        ' enlarged.
        If 経過所見.Top <> lbl_経過所見.Top Then
            経過所見.Top = lbl_経過所見.Top
            経過所見.Height = lbl_経過所見.Height
            経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular)
        End If
    End Sub

    Private Sub 経過所見_TextChanged(sender As Object, e As System.EventArgs) Handles 経過所見.TextChanged
        Dim c_max As Integer = 800
        Dim cnt As Integer = Encoding.GetEncoding(932).GetByteCount(sender.Text)

        ' Setting Text below raises TextChanged again, but by then the count is at most 800, so
        ' the trim runs only once.
        If c_max < cnt Then
            Dim bytes() As Byte = Encoding.GetEncoding(932).GetBytes(sender.Text)
            ' The text is cut at byte 800, not at a character count. The decoder holds back a
            ' lead byte left alone at the cut, so a double-byte character there is dropped whole.
            Dim chars(c_max - 1) As Char
            Dim n As Integer = Encoding.GetEncoding(932).GetDecoder().GetChars(bytes, 0, c_max, chars, 0, False)
            sender.Text = New String(chars, 0, n)
            ' With double-byte text there are fewer characters than 800, so this puts the caret at
            ' the end.
            sender.SelectionStart = c_max
        End If
    End Sub

    Private Sub Btn_拡大表示_Click(sender As Object, e As System.EventArgs) Handles Btn_拡大表示.Click
        With DataGridView
            ' Only a height of exactly 128 counts as collapsed, and any other height is reset to
            ' 128.
            If .Height = 128 Then
                .Height = 254
                Btn_拡大表示.Text = "縮小" & vbCrLf & "表示"
                ' The grid is brought to the front so that, when taller, it overlaps the controls
                ' below it.
                DataGridView.BringToFront()
            Else
                .Height = 128
                Btn_拡大表示.Text = "拡大" & vbCrLf & "表示"
            End If
        End With
    End Sub

    Private Sub 往療DataGridView表示()
        With DataGridView
            If .RowCount <> 0 Then .Rows.Clear()

            Dim Row_idx As Integer = 0
            ' Slots with a count of zero are skipped and Row_idx keeps the rows contiguous. For
            ' example, if slots 0 and 3 are used, they become rows 0 and 1.
            For I As Integer = 0 To 15
                If 往療Gd内容(I).回数 <> 0 Then
                    .Rows.Insert(Row_idx, 1)
                    .Item(0, Row_idx).Value = 往療Gd内容(I).前患家名
                    .Item(1, Row_idx).Value = 往療Gd内容(I).住所
                    ' The distance is shown with one decimal place and no digit grouping, so 2
                    ' becomes "2.0".
                    .Item(2, Row_idx).Value = FormatNumber(往療Gd内容(I).距離, 1, TriState.True, TriState.False, TriState.False)
                    .Item(3, Row_idx).Value = 往療Gd内容(I).回数
                    .Item(4, Row_idx).Value = 往療Gd内容(I).行

                    Row_idx += 1
                End If
            Next
        End With
    End Sub

    Private Sub TextBox_Enter(ByVal Sender As Object, e As System.EventArgs)
        ' The check is for the exact TextBox type, so subclasses are ignored.
        If Sender.GetType Is GetType(TextBox) Then
            If Sender.IMEMode = ImeMode.Disable Then
                Sender.SelectAll()
            Else
                Sender.SelectionStart = Sender.Text.Length
            End If
        End If
    End Sub

    Private Sub TextBox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' Control characters are allowed so that Backspace still works.
        If Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) Then
        Else
            e.Handled = True
        End If
    End Sub
End Class
