' Shared handlers for the patient sheet form, all taking Sender as Object and reading Name,
' Checked and Text through late binding. Two parallel check box sets mark oval shapes on the body
' diagram, and each shape's fill style records which sets claim it: Navy ForwardDiagonal for the
' first set, Orange BackwardDiagonal for the second, Green DiagonalCross for both, Transparent for
' neither. The text box handlers record the active control on entry, limit numeric boxes to digits
' and one period, reformat numbers to one decimal place after validation, and cut named fields to
' a Shift-JIS byte limit.
Imports System.Text
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class 患者シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the first check box set. Checking an unmarked shape gives Navy; checking one the
    ''' second set already holds gives Green. Unchecking a Navy shape clears it, while unchecking a
    ''' Green one hands it back to the second set as Orange, so neither set's mark is lost.
    ''' </summary>
    Private Sub Chk_人体図_CheckedChanged(Sender As Object, e As EventArgs)
        ' Only acts while GroupBox_人体図 is enabled; changes made while it is disabled leave the
        ' shapes as they are.
        If Me.GroupBox_人体図.Enabled = True Then
            Dim オブジェクト As OvalShape = Nothing
            ' The sender's name picks the shape, and each name in this list maps to exactly one
            ' shape.
            Select Case Sender.Name.ToString
                Case "Chk_前右腕"
                    オブジェクト = Me.Shape_前右腕
                Case "Chk_前右足"
                    オブジェクト = Me.Shape_前右足
                Case "Chk_前体幹"
                    オブジェクト = Me.Shape_前体幹
                Case "Chk_前左腕"
                    オブジェクト = Me.Shape_前左腕
                Case "Chk_前左足"
                    オブジェクト = Me.Shape_前左足
                Case "Chk_後左腕"
                    オブジェクト = Me.Shape_後左腕
                Case "Chk_後左足"
                    オブジェクト = Me.Shape_後左足
                Case "Chk_後左肩"
                    オブジェクト = Me.Shape_後左肩
                Case "Chk_後首"
                    オブジェクト = Me.Shape_後首
                Case "Chk_後体幹"
                    オブジェクト = Me.Shape_後体幹
                Case "Chk_後腰"
                    オブジェクト = Me.Shape_後腰
                Case "Chk_後右肩"
                    オブジェクト = Me.Shape_後右肩
                Case "Chk_後右腕"
                    オブジェクト = Me.Shape_後右腕
                Case "Chk_後右足"
                    オブジェクト = Me.Shape_後右足
            End Select
            If Sender.Checked = True Then
                If オブジェクト.FillStyle = FillStyle.Transparent Then
                    オブジェクト.BorderColor = Color.Navy
                    オブジェクト.FillColor = Color.Navy
                    オブジェクト.FillStyle = FillStyle.ForwardDiagonal
                Else
                    オブジェクト.BorderColor = Color.Green
                    オブジェクト.FillColor = Color.Green
                    オブジェクト.FillStyle = FillStyle.DiagonalCross
                End If
            Else
                ' Clearing changes only the border and fill style, so FillColor stays Navy while
                ' the shape is transparent.
                If オブジェクト.FillStyle = FillStyle.ForwardDiagonal Then
                    オブジェクト.BorderColor = Color.Navy
                    オブジェクト.FillStyle = FillStyle.Transparent
                Else
                    オブジェクト.BorderColor = Color.Orange
                    オブジェクト.FillColor = Color.Orange
                    オブジェクト.FillStyle = FillStyle.BackwardDiagonal
                End If
            End If
            ' Repaints Panel右 at once so the changed shape shows without waiting for another
            ' repaint.
            Me.Panel右.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the first handler with the roles swapped. This set marks alone in Orange and, when
    ''' unchecked from Green, returns the shape to the first set's Navy ForwardDiagonal.
    ''' </summary>
    Private Sub Chk_人体図2_CheckedChanged(Sender As Object, e As EventArgs)
        If Me.GroupBox_人体図.Enabled = True Then
            Dim オブジェクト As OvalShape = Nothing
            Select Case Sender.Name.ToString
                Case "Chk_前右腕2"
                    オブジェクト = Me.Shape_前右腕
                Case "Chk_前右足2"
                    オブジェクト = Me.Shape_前右足
                Case "Chk_前体幹2"
                    オブジェクト = Me.Shape_前体幹
                Case "Chk_前左腕2"
                    オブジェクト = Me.Shape_前左腕
                Case "Chk_前左足2"
                    オブジェクト = Me.Shape_前左足
                Case "Chk_後左腕2"
                    オブジェクト = Me.Shape_後左腕
                Case "Chk_後左足2"
                    オブジェクト = Me.Shape_後左足
                Case "Chk_後左肩2"
                    オブジェクト = Me.Shape_後左肩
                Case "Chk_後首2"
                    オブジェクト = Me.Shape_後首
                Case "Chk_後体幹2"
                    オブジェクト = Me.Shape_後体幹
                Case "Chk_後腰2"
                    オブジェクト = Me.Shape_後腰
                Case "Chk_後右肩2"
                    オブジェクト = Me.Shape_後右肩
                Case "Chk_後右腕2"
                    オブジェクト = Me.Shape_後右腕
                Case "Chk_後右足2"
                    オブジェクト = Me.Shape_後右足
            End Select
            If Sender.Checked = True Then
                If オブジェクト.FillStyle = FillStyle.Transparent Then
                    オブジェクト.BorderColor = Color.Orange
                    オブジェクト.FillColor = Color.Orange
                    オブジェクト.FillStyle = FillStyle.BackwardDiagonal
                Else
                    オブジェクト.BorderColor = Color.Green
                    オブジェクト.FillColor = Color.Green
                    オブジェクト.FillStyle = FillStyle.DiagonalCross
                End If
            Else
                ' BackwardDiagonal here means only this set held the shape, so unchecking it
                ' clears the mark.
                If オブジェクト.FillStyle = FillStyle.BackwardDiagonal Then
                    オブジェクト.BorderColor = Color.Navy
                    オブジェクト.FillStyle = FillStyle.Transparent
                Else
                    オブジェクト.BorderColor = Color.Navy
                    オブジェクト.FillColor = Color.Navy
                    オブジェクト.FillStyle = FillStyle.ForwardDiagonal
                End If
            End If
            Me.Panel右.Refresh()
        End If
    End Sub

    Private Sub TextBox_Enter(Sender As Object, e As EventArgs)

        'アクティブコントロールを保持する
        w_ActiveCtl = Sender

        ' Exact type comparison, so a control of a class derived from TextBox does not get either
        ' selection behaviour.
        If Sender.GetType Is GetType(TextBox) Then
            'フィールドの設定で英数入力のテキストボックスは全選択の状態にする
            If Sender.IMEMode = Windows.Forms.ImeMode.Disable Then
                'テキストの全選択
                Sender.SelectAll()
                Exit Sub
            End If
            'カーソルを文字列の一番後ろに移動
            Sender.SelectionStart = Sender.Text.Length
        End If

    End Sub

    ''' <summary>
    ''' Filters keystrokes so the box can hold digits with at most one period that is not the first
    ''' character. Control keys such as backspace still pass through.
    ''' </summary>
    Private Sub TextBox数値_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        '空欄に最初に入力がピリオドの場合キャンセル
        If CType(sender, TextBox).Text = String.Empty Then
            ' A period typed into an empty box is rejected, so a value never starts with a period.
            If e.KeyChar = "." Then
                e.Handled = True
                Exit Sub
            End If
        End If
        'すでにピリオドがある場合入力したピリオドを無効にする
        If CType(sender, TextBox).Text.Contains(".") Then
            ' Only one period is allowed, so a second one is rejected.
            If e.KeyChar = "." Then
                e.Handled = True
                Exit Sub
            End If
        End If
        '数字、ピリオドと制御キー以外の文字入力の無効化
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> "." Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' After validation, text that parses as a number is rewritten to one decimal place with no
    ''' grouping, for example "12" becomes "12.0". A value of zero empties the box, and text that
    ''' does not parse is left unchanged.
    ''' </summary>
    Private Sub TextBox数値_Validated(Sender As Object, e As EventArgs)

        Dim 値 As Decimal
        If String.IsNullOrEmpty(Sender.Text.Trim) = False AndAlso Decimal.TryParse(Sender.Text.Trim, 値) Then
            If Decimal.Parse(Sender.Text.trim) = 0 Then
                Sender.text = ""
            Else
                Sender.Text = FormatNumber(Decimal.Parse(Sender.Text.trim), 1, TriState.True, TriState.False, TriState.False)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Caps named fields by their Shift-JIS (code page 932) byte count, where a double-byte
    ''' character counts as two. For example, 続柄 allows 6 bytes, which is three full-width
    ''' characters.
    ''' </summary>
    Private Sub TextBox_TextChanged(Sender As Object, e As EventArgs)
        With Sender
            Dim MaxLen As Integer
            Select Case .Name
                Case "カルテ番号"
                    MaxLen = 16
                Case "患者名"
                    MaxLen = 20
                Case "カナ"
                    MaxLen = 20
                Case "続柄"
                    MaxLen = 6
                Case "往療理由"
                    MaxLen = 60
                Case "往療明細_前患家名0", "往療明細_前患家名1", "往療明細_前患家名2", "往療明細_前患家名3"
                    MaxLen = 20
                Case "往療明細_住所0", "往療明細_住所1", "往療明細_住所2", "往療明細_住所3"
                    MaxLen = 40
            End Select
            Dim iSJisLen As Integer = Encoding.GetEncoding(932).GetByteCount(.Text)
            If MaxLen < iSJisLen Then
                Dim Keep As Byte() = Encoding.GetEncoding(932).GetBytes(.Text)
                ' Setting Text raises TextChanged again, so the check reruns on the shortened
                ' text.
                ' The decoder holds back a lead byte left alone at MaxLen, so a double-byte
                ' character there is dropped whole.
                Dim KeepChars(MaxLen - 1) As Char
                ' Worked case: for 続柄, "ABCDE漢" is 7 bytes. The first 6 bytes end on the lead byte
                ' of 漢, so the decoder returns 5 characters and the text becomes "ABCDE".
                Dim CharLen As Integer = Encoding.GetEncoding(932).GetDecoder().GetChars(Keep, 0, MaxLen, KeepChars, 0, False)
                .Text = New String(KeepChars, 0, CharLen)
                ' Aims the caret at the end of the shortened text so typing continues there.
                .SelectionStart = MaxLen
            End If
        End With
    End Sub

    ''' <summary>
    ''' Checked boxes are shown in MediumBlue and unchecked ones go back to the system ControlText
    ''' colour, so selected options stand out.
    ''' </summary>
    Private Sub Check_CheckedChanged(Sender As Object, e As EventArgs)
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

End Class
