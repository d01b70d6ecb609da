' Handlers for the daily report form's text boxes. Numeric boxes drop thousands separators on
' entry and regain grouping after validation, name and remarks boxes are cut to a Shift_JIS byte
' limit, and Up/Down moves focus to the same column in the neighbouring row. Every handler finds
' the column from the control name, minus its last two characters, and reads the row number from
' those two digits. Leaving the top or bottom row scrolls the view one record, and 明細格納 is called
' just before each change to VScrollBar.Value.
Partial Public Class 日計表
    Inherits System.Windows.Forms.Form

    Private Structure MyResult
        Public 患者名 As String
        Public 保険種別 As String
        Public 給付割合 As String
        Public 保険 As String
        Public 保険外 As String
        Public 合計金額 As String
        Public 備考 As String
        Public 患者ID As String
    End Structure

    Private Sub TextBox数値_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shows the raw digits while editing, so "1,234" becomes "1234".
        sender.Text = sender.Text.Replace(",", "")
    End Sub

    Private Sub TextBox数値_Validated(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not String.IsNullOrEmpty(sender.Text.ToString.Trim()) Then
            Dim 数値 As Decimal = 0
            ' A failed parse leaves 数値 at 0, so text that is not a number is shown as "0".
            Decimal.TryParse(sender.Text.Replace(",", ""), 数値)

            ' Formats with no decimal places and with grouping, so 1234567 becomes "1,234,567".
            sender.Text = FormatNumber(数値, 0, , , TriState.True)
        End If
    End Sub

    ''' <summary>
    ''' バイト数制限
    ''' </summary>
    Private Sub TextBox_TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        'テキストボックスのバイト数（半角＝１バイト、全角＝２バイト）を制限
        Dim MaxB As Integer
        ' Takes the column prefix by removing the two-digit row suffix.
        Select Case Sender.Name.Substring(0, Sender.Name.Length - 2)
            Case "txt_患者名"
                MaxB = 20
            Case "txt_備考"
                MaxB = 30
        End Select

        Dim ObjEn As System.Text.Encoding
        ' Code page 932 is Shift_JIS, where half-width characters take one byte and full-width
        ' characters take two.
        ObjEn = System.Text.Encoding.GetEncoding(932)
        Dim By As Integer = ObjEn.GetByteCount(Sender.Text)
        If MaxB < By Then
            'SJISに変換する
            Dim sjisBytes As Byte() = System.Text.Encoding.GetEncoding(932).GetBytes(Sender.Text)
            ' Keeps only the whole characters within the first MaxB Shift_JIS bytes (the decoder
            ' holds back a lead byte left alone at MaxB), so 11 full-width characters (22 bytes)
            ' against a limit of 20 come back as 10.
            Dim sjisChars(MaxB - 1) As Char
            Dim CharCount As Integer = ObjEn.GetDecoder().GetChars(sjisBytes, 0, MaxB, sjisChars, 0, False)
            Sender.Text = New String(sjisChars, 0, CharCount)
            'カーソルを一番後ろに移動
            Sender.SelectionStart = MaxB
        End If
    End Sub

    Private Sub TextBox_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If (e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down) Then
            ' The last two characters of the name are the row index, so txt_保険05 gives 5.
            Dim 行番号 As Integer = Int32.Parse(Microsoft.VisualBasic.Strings.Right(Sender.Name, 2))
            Dim CtrlArr As Object = Nothing
            Select Case Sender.Name.Substring(0, Sender.Name.Length - 2)
                Case "txt_患者名"
                    CtrlArr = Ctrl_患者名
                Case "txt_給付割合"
                    CtrlArr = Ctrl_給付割合
                Case "txt_保険"
                    CtrlArr = Ctrl_保険
                Case "txt_保険外"
                    CtrlArr = Ctrl_保険外
                Case "txt_合計金額"
                    CtrlArr = Ctrl_合計金額
                Case "txt_備考"
                    CtrlArr = Ctrl_備考
            End Select

            ' Marks the arrow key as handled so the text box does not act on it as well.
            e.Handled = True
            Select Case e.KeyCode
                Case Keys.Up
                    ' On the top row, focus stays on row 0 and the view scrolls up one record
                    ' unless it is already at the start.
                    If 行番号 = 0 Then
                        CtrlArr(0).Focus()
                        If VScrollBar.Value > 0 Then
                            Call 明細格納()
                            VScrollBar.Value -= 1
                        End If
                    Else
                        CtrlArr(行番号 - 1).Focus()
                    End If
                Case Keys.Down
                    If 行番号 = z行数 - 1 Then
                        CtrlArr(z行数 - 1).Focus()
                        ' The last allowed Value is Maximum minus (z行数 - 1); with Maximum 50 and
                        ' 10 rows, scrolling stops at 41.
                        If VScrollBar.Value < VScrollBar.Maximum - (z行数 - 1) Then
                            Call 明細格納()
                            VScrollBar.Value += 1
                        End If
                    Else
                        CtrlArr(行番号 + 1).Focus()
                    End If
            End Select
        End If
    End Sub
End Class
