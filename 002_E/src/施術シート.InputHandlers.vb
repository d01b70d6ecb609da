' Applies display and input rules on the treatment sheet form. The visit grid is rebuilt from the
' 往療Gd内容 entries. F4 switches the findings box between a normal and an enlarged layout, and losing
' focus restores the normal one. Findings text is capped by byte count, and a button switches the
' grid height.
Imports System.Text

Partial Public Class 施術シート
    Inherits System.Windows.Forms.Form

#Region "施術シート_イベント処理"

    ''' <summary>
    ''' Rebuilds the grid from scratch. Only entries 0 to 15 with a nonzero 回数 become rows, packed
    ''' without gaps in entry order.
    ''' </summary>
    Private Sub 往療DataGridView表示()

        With DataGridView

            If .RowCount <> 0 Then : .Rows.Clear()

            End If

            ' k starts at 0 by default and counts only the rows actually inserted.
            Dim k As Integer
            Dim j As Integer = 0
            While j <= 15

                If 往療Gd内容(j).回数 <> 0 Then

                    .Rows.Insert(k, 1)
                    .Item(0, k).Value = 往療Gd内容(j).前患家名
                    .Item(1, k).Value = 往療Gd内容(j).住所
                    ' One decimal place with a leading zero, so 0.5 shows as "0.5" rather than
                    ' ".5".
                    .Item(2, k).Value = FormatNumber(往療Gd内容(j).距離, 1, TriState.True, TriState.False, TriState.False)
                    .Item(3, k).Value = 往療Gd内容(j).回数
                    .Item(4, k).Value = 往療Gd内容(j).行
                    k += 1
                End If
                j += 1
            End While

        End With

    End Sub

    Private Sub 経過所見_KeyDown(Sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles 経過所見.KeyDown

        Select Case e.KeyCode
            Case Keys.F4

                ' The box's top tells which layout is active. At the label's top means normal, so
                ' F4 enlarges it upward to lbl_曜日; any other position is restored.
                If 経過所見.Top = lbl_経過所見.Top Then

                    経過所見.Top = lbl_曜日.Top
                    経過所見.Height += (lbl_経過所見.Top - lbl_曜日.Top)
                    経過所見.Font = New Font(経過所見.Font.Name, 経過所見.Font.Size + 2, FontStyle.Bold)

                Else

                    経過所見.Top = lbl_経過所見.Top
                    経過所見.Height = lbl_経過所見.Height
                    経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular)

                End If

        End Select

    End Sub

    Private Sub 経過所見_LostFocus(sender As Object, e As System.EventArgs) Handles 経過所見.LostFocus

        If 経過所見.Top <> lbl_経過所見.Top Then

            経過所見.Top = lbl_経過所見.Top
            経過所見.Height = lbl_経過所見.Height
            経過所見.Font = New Font(経過所見.Font.Name, lbl_患者名.Font.Size, FontStyle.Regular)

        End If

    End Sub

    Private Sub 経過所見_TextChanged(sender As Object, e As System.EventArgs) Handles 経過所見.TextChanged

        '経過所見の文字数を制限

        '制限文字数
        Dim maxLen As Integer = 800

        '"文字列"のバイト数取得
        Dim byteArray As Integer = Encoding.GetEncoding(932).GetByteCount(sender.Text)

        '文字数が制限より多い場合の処理
        If maxLen < byteArray Then

            '制限文字数まで切り捨て
            Dim byteData As Byte() = Encoding.GetEncoding(932).GetBytes(sender.Text)
            ' The limit is counted in code page 932 bytes, so a double-byte character counts as
            ' two: 400 full-width characters already reach 800. Only whole characters within the
            ' first 800 bytes are decoded back, and setting Text raises this handler again.
            Dim decoder As Decoder = System.Text.Encoding.GetEncoding(932).GetDecoder()
            Dim chars(maxLen - 1) As Char
            ' With flush set to False, a lead byte cut off at the 800th byte is held back instead
            ' of decoded, so no broken character ends the text.
            Dim charCount As Integer = decoder.GetChars(byteData, 0, maxLen, chars, 0, False)
            sender.Text = New String(chars, 0, charCount)

            'カーソルを一番後ろに移動させる
            sender.SelectionStart = maxLen

        End If

    End Sub

    Private Sub Btn_拡大表示_Click(sender As Object, e As System.EventArgs) Handles Btn_拡大表示.Click

        ' Only the exact height 112 counts as the small state; any other height is reset to 112.
        ' BringToFront lets the enlarged grid cover neighbouring controls.
        If DataGridView.Height = 112 Then

            DataGridView.Height = 254
            Btn_拡大表示.Text = "縮小" & vbCrLf & "表示"
            DataGridView.BringToFront()

        Else

            DataGridView.Height = 112
            Btn_拡大表示.Text = "拡大" & vbCrLf & "表示"

        End If

    End Sub

    ''' <summary>
    ''' Control characters pass so that Backspace still works.
    ''' </summary>
    Private Sub TextBox_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs)

        '"0"～"9"と、制御文字以外の時は、イベントをキャンセルする
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then

            e.Handled = True

        End If

    End Sub

    ''' <summary>
    ''' The type check matches TextBox exactly, not derived controls. Boxes with IME disabled are
    ''' fully selected, so typing replaces their content.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal Sender As Object, ByVal e As System.EventArgs)

        'TextBoxコントロールの条件
        If Sender.GetType Is GetType(TextBox) Then

            'IMEオフの場合
            If Sender.IMEMode = ImeMode.Disable Then

                'TextBoxの全選択を行う
                Sender.SelectAll()

            Else

                'カーソル位置をテキストの文末へ移動
                Sender.SelectionStart = Sender.Text.Length

            End If

        End If

    End Sub

#End Region

End Class
