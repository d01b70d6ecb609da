' Event handlers for the patient sheet form. They clear the screen when a patient ID is retyped,
' block non-digit keys, and switch control groups on or off from the radio, check and combo
' choices. They also work out an age from the era birth date fields and keep a four-row visible
' window over the home-visit detail array M往療明細データ. Each detail cell's Tag holds its row (0–3),
' and the array offset is VScrollBar.Value. Before any scroll, insert or delete, the visible rows
' must be written back with 明細格納, and VScrollBar_ValueChanged then repaints them from the array.
Imports System.ComponentModel

Partial Public Class 患者シート
	Inherits System.Windows.Forms.Form

#Region "患者ID入力時のデータ取込"

	Private Sub 患者ID_TextChanged(sender As Object, e As EventArgs) Handles 患者ID.TextChanged
		' In a processing mode whose text starts with "3", editing the ID after a patient has been
		' loaded wipes the sheet and disables delete, so the delete cannot act on the old patient.
		If Mid(処理区分.SelectedItem, 1, 1) = "3" And Not String.IsNullOrEmpty(患者名.Text) Then
			画面クリア()

			Btn_削除.Enabled = False

		End If
	End Sub

	Private Sub 患者ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles 患者ID.KeyPress
		' Only digits and control keys such as Backspace get through; anything else is marked
		' handled so the text box never receives it.
		If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
			e.Handled = True
		End If
	End Sub

#End Region

#Region "人体図Change"
	''' <summary>
	''' Both parameters are late-bound. A checked box gives a solid green shape; an unchecked one
	''' gives an orange outline with a transparent fill.
	''' </summary>
	Private Sub 人体図FillColor(Chk_人体図, Shape_人体図)
		If Chk_人体図.Checked = True Then
			Shape_人体図.BorderColor = Color.Green
			Shape_人体図.FillColor = Color.Green
			Shape_人体図.FillStyle = PowerPacks.FillStyle.Solid
		Else
			Shape_人体図.BorderColor = Color.Orange
			Shape_人体図.FillColor = Color.Orange
			Shape_人体図.FillStyle = PowerPacks.FillStyle.Transparent
		End If
	End Sub

#End Region

#Region "Radio負担Change"

	''' <summary>
	''' Bound to both radios, so one switch runs this twice; both runs read the same Opt_鍼灸 state
	''' and set the same result.
	''' </summary>
	Private Sub Opt_鍼灸_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_鍼灸.CheckedChanged, Opt_マッサージ.CheckedChanged
		If Opt_鍼灸.Checked Then
			鍼灸施術内容.Enabled = True
			GroupBox_電療.Enabled = True
			マッサージ部位数.Enabled = False
			マッサージ部位数2.Enabled = False
			温罨法等.Enabled = False
			GroupBox_変形.Enabled = False
		Else
			マッサージ部位数.Enabled = True
			マッサージ部位数2.Enabled = True
			温罨法等.Enabled = True
			鍼灸施術内容.Enabled = False
			GroupBox_電療.Enabled = False
			GroupBox_変形.Enabled = True
		End If
	End Sub

#End Region

#Region "往療Change"

	Private Sub Opt_往療あり_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_往療あり.CheckedChanged
		Dim wCH As Integer
		' Runs on both checking and unchecking, so one branch turns the whole visit section on,
		' including the four detail rows, and the other turns it off.
		If Opt_往療あり.Checked Then
			往療理由.Enabled = True
			Chk_往療理由1.Enabled = True
			Chk_往療理由2.Enabled = True
			Chk_往療理由3.Enabled = True
			VScrollBar.Enabled = True
			Btn_往療ID検索.Enabled = True
			Btn_行挿入.Enabled = True
			Btn_行削除.Enabled = True
			施術所_行.Enabled = True
			施術所_前患家名.Enabled = True
			施術所_住所.Enabled = True
			施術所_距離.Enabled = True
			施術所_特別地域.Enabled = True
			For wCH = 0 To 3
				Ctrl_往療ID(wCH).Enabled = True
				Ctrl_前患家名(wCH).Enabled = True
				Ctrl_住所(wCH).Enabled = True
				Ctrl_距離(wCH).Enabled = True
				Ctrl_特別地域(wCH).Enabled = True
			Next
		Else
			往療理由.Enabled = False
			Chk_往療理由1.Enabled = False
			Chk_往療理由2.Enabled = False
			Chk_往療理由3.Enabled = False
			VScrollBar.Enabled = False
			Btn_往療ID検索.Enabled = False
			Btn_行挿入.Enabled = False
			Btn_行削除.Enabled = False
			施術所_行.Enabled = False
			施術所_前患家名.Enabled = False
			施術所_住所.Enabled = False
			施術所_距離.Enabled = False
			施術所_特別地域.Enabled = False
			For wCH = 0 To 3
				Ctrl_往療ID(wCH).Enabled = False
				Ctrl_前患家名(wCH).Enabled = False
				Ctrl_住所(wCH).Enabled = False
				Ctrl_距離(wCH).Enabled = False
				Ctrl_特別地域(wCH).Enabled = False
			Next
		End If
	End Sub

#End Region

#Region "生年月日change"

	''' <summary>
	''' Any edit to the birth date blanks the age, so a stale value is never shown; 日_Validating
	''' fills it in again.
	''' </summary>
	Private Sub 年_TextChanged(sender As Object, e As EventArgs) Handles 年.TextChanged, 月.TextChanged, 日.TextChanged
		年齢.Text = ""
	End Sub

	Private Sub 年号_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 年号.SelectedIndexChanged
		年齢.Text = ""
	End Sub

	Private Sub 日_Validating(sender As Object, e As CancelEventArgs) Handles 日.Validating
		Dim w_day As Date
		Dim w_age As Integer
		Dim w_Lastday As Integer

		' The age is not worked out when focus is moving from 日 into these two distance cells.
		If Me.ActiveControl Is 往療明細_距離0 Then Exit Sub
		If Me.ActiveControl Is 往療明細_距離3 Then Exit Sub

		If String.IsNullOrEmpty(年.Text.Trim) = False AndAlso
				String.IsNullOrEmpty(月.Text.Trim) = False AndAlso
				String.IsNullOrEmpty(日.Text.Trim) = False Then
			' The era name, year, month and day are joined with 年/月/日 and parsed with the Japanese
			' culture. If the parse fails, the age stays blank.
			If Date.TryParse(年号.Text & 年.Text.Trim & "年" & 月.Text.Trim & "月" & 日.Text.Trim & "日", CI_jaJP,
						 Globalization.DateTimeStyles.AssumeLocal, w_day) Then
				w_Lastday = System.DateTime.DaysInMonth(Date.Parse(M月度).Year, Date.Parse(M月度).Month)
				' Dates are turned into yyyyMMdd integers, and dividing the difference by 10000
				' gives whole years. With M月度 in March 2024 and a birth on 1949-03-15:
				' 20240331−19490315=750016, which gives 75 and is kept. A birth on 1949-04-01
				' gives 749930, which is 74.
				w_age = (Integer.Parse(Date.Parse(M月度).ToString("yyyyMM") & w_Lastday) - Integer.Parse(w_day.ToString("yyyyMMdd"))) \ 10000
				If w_age < 75 Then
					' Below 75, the age is taken again at the first of the month. For the
					' 1949-03-15 birth this would be 20240301−19490315=749986, giving 74. So only
					' the 75 boundary is judged at month end.
					w_age = (Integer.Parse(Date.Parse(M月度).ToString("yyyyMM") & "01") - Integer.Parse(w_day.ToString("yyyyMMdd"))) \ 10000
				End If
				年齢.Text = w_age.ToString
			End If
		End If

	End Sub

#End Region

#Region "連続発行change"

	Private Sub 連続発行FLG_CheckedChanged(sender As Object, e As EventArgs) Handles 連続発行FLG.CheckedChanged
		If 連続発行FLG.Checked Then
			連続発行FLG.ForeColor = System.Drawing.Color.Red
			連続発行FLG.Text = "連続印刷" & vbCrLf & "ON"
		Else
			連続発行FLG.ForeColor = System.Drawing.SystemColors.ControlText
			連続発行FLG.Text = "連続印刷" & vbCrLf & "OFF"
		End If
	End Sub

#End Region

#Region "保険種別change"

	Private Sub 保険種別_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles 保険種別.SelectedIndexChanged
		' Index 0 selects the 1割 option; any other selection, including none (−1), selects 3割.
		If 保険種別.SelectedIndex = 0 Then
			Opt_高齢負担1割.Checked = True
		Else
			Opt_負担3割.Checked = True
		End If
	End Sub

	Private Sub まる福_SelectedIndexChanged(Sender As Object, e As EventArgs) Handles まる福.SelectedIndexChanged
		' Index 0 or no selection turns the self-pay group off.
		If まる福.SelectedIndex > 0 Then
			GroupBox_まる福自己負担.Enabled = True
		Else
			GroupBox_まる福自己負担.Enabled = False
		End If
	End Sub

#End Region

#Region "自己負担額change"

	Private Sub Opt_自己負担額_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_自己負担額.CheckedChanged
		If Opt_自己負担額.Checked Then
			自己負担額.Enabled = True
		Else
			自己負担額.Enabled = False
		End If
	End Sub

	Private Sub 施術所_距離_KeyDown(sender As Object, e As KeyEventArgs) Handles 施術所_距離.KeyDown
		Select Case e.KeyCode
			Case Keys.Down
				' Suppressing the key stops the text box from handling Down itself. Focus drops to
				' the first detail row's distance, and Up there at offset 0 comes back here.
				e.SuppressKeyPress = True
				往療明細_距離0.Focus()

		End Select
	End Sub

#End Region

#Region "続柄、往療明細_距離GotFocus"
	Private Sub 続柄_GotFocus(Sender As Object, e As EventArgs) Handles 続柄.GotFocus
		' Puts the caret at the end of the text instead of leaving the text selected.
		If Sender.Text.Length > 0 Then Sender.SelectionStart = Sender.Text.Length
	End Sub

#End Region

#Region "マッサージ部位数change"
	Private Sub マッサージ部位数2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles マッサージ部位数2.SelectedIndexChanged
		Dim w_Enabled As Boolean
		' Index 0 or no selection (−1) turns off every second-set body checkbox.
		If マッサージ部位数2.SelectedIndex <= 0 Then
			w_Enabled = False
		Else
			w_Enabled = True
		End If
		Chk_前右腕2.Enabled = w_Enabled
		Chk_前右足2.Enabled = w_Enabled
		Chk_前体幹2.Enabled = w_Enabled
		Chk_前左腕2.Enabled = w_Enabled
		Chk_前左足2.Enabled = w_Enabled
		Chk_後左腕2.Enabled = w_Enabled
		Chk_後左足2.Enabled = w_Enabled
		Chk_後左肩2.Enabled = w_Enabled
		Chk_後首2.Enabled = w_Enabled
		Chk_後体幹2.Enabled = w_Enabled
		Chk_後腰2.Enabled = w_Enabled
		Chk_後右肩2.Enabled = w_Enabled
		Chk_後右腕2.Enabled = w_Enabled
		Chk_後右足2.Enabled = w_Enabled

	End Sub

#End Region

#Region "VScrollBar_ValueChanged"
	Private Sub VScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles VScrollBar.ValueChanged
		Dim w_ch As Integer
		Dim w_18 As Integer
		With VScrollBar
			' All four rows are blanked first, so a field the array leaves empty never keeps the
			' old text.
			For w_ch = 0 To 3
				Ctrl_往療ID(w_ch).Text = ""
				Ctrl_前患家名(w_ch).Text = ""
				Ctrl_住所(w_ch).Text = ""
				Ctrl_距離(w_ch).Text = ""
				Ctrl_特別地域(w_ch).Checked = False
			Next
			For w_ch = 0 To 3
				' The row label is 1-based. At Value 2 the rows show 3–6 and read array elements
				' 2–5.
				Ctrl_行(w_ch).Text = w_ch + .Value + 1
				w_18 = w_ch + .Value
				Ctrl_往療ID(w_ch).Text = M往療明細データ(w_18).往療ID
				Ctrl_前患家名(w_ch).Text = M往療明細データ(w_18).前患家名
				Ctrl_住所(w_ch).Text = M往療明細データ(w_18).住所
				Ctrl_距離(w_ch).Text = M往療明細データ(w_18).距離
				Ctrl_特別地域(w_ch).Checked = (IIf(M往療明細データ(w_18).特別地域 = 1, True, False))

			Next
		End With

	End Sub

	''' <summary>
	''' Scroll is raised before Value changes, so the rows are saved at the old offset before
	''' ValueChanged repaints them at the new one.
	''' </summary>
	Private Sub VScrollBar_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar.Scroll
		Dim wCH As Integer

		For wCH = 0 To 3
			明細格納(wCH, wCH + VScrollBar.Value)
		Next

	End Sub

	Private Sub 往療距離_Validating(Sender As Object, e As CancelEventArgs)
		Dim 距離 As Double
		If String.IsNullOrEmpty(Sender.Text.Trim) = False AndAlso Double.TryParse(Sender.Text.Trim, 距離) Then
			' Text that is not a number, such as a lone period, is passed over. Cancelling keeps
			' focus in the cell until the distance is within M最大距離.
			If Convert.ToDouble(M最大距離) < Double.Parse(Sender.Text.Trim) Then
				MessageBox.Show("往療距離が、最大距離(" & M最大距離 & "Km)を超えています。" & vbCrLf &
								"訂正して下さい。", "往療",
								MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
				e.Cancel = True
			End If
		End If
	End Sub

	''' <summary>
	''' After a valid distance, a zero in a row with no name is blanked. Any other number is
	''' reformatted with one decimal, a leading zero and no grouping: "3" becomes "3.0" and ".5"
	''' becomes "0.5". The Tag gives the row.
	''' </summary>
	Private Sub 往療距離_Validated(Sender As Object, e As EventArgs)


		Dim 距離 As Decimal
		If Not String.IsNullOrEmpty(Sender.Text.Trim) AndAlso Decimal.TryParse(Sender.Text.Trim, 距離) Then
			Dim C As Integer = 0
			C = CType(Sender.Tag, Integer)
			If Decimal.Parse(Sender.Text.trim) = 0 AndAlso String.IsNullOrEmpty(Ctrl_前患家名(C).Text) Then
				Sender.text = ""
			Else
				Sender.Text = FormatNumber(Decimal.Parse(Sender.Text.trim), 1, TriState.True, TriState.False, TriState.False)
			End If
		End If

	End Sub

#End Region

#Region "明細格納"
	''' <summary>
	''' Copies one visible row, trimmed, into array element SclValue, and stores the check as 1 or
	''' 0. A negative row index is ignored.
	''' </summary>
	Private Sub 明細格納(wIndexNo As Integer, SclValue As Integer)
		If wIndexNo >= 0 Then
			With M往療明細データ(SclValue)
				.往療ID = Ctrl_往療ID(wIndexNo).Text.Trim
				.前患家名 = Ctrl_前患家名(wIndexNo).Text.Trim
				.住所 = Ctrl_住所(wIndexNo).Text.Trim
				.距離 = Ctrl_距離(wIndexNo).Text.Trim
				.特別地域 = CInt(IIf(Ctrl_特別地域(wIndexNo).Checked, 1, 0))
			End With
		End If
	End Sub
#End Region

#Region "往療明細_KeyDown"

	''' <summary>
	''' On Enter, a lookup is done only when an ID is typed and the row's name and address are both
	''' empty, so filled rows are never overwritten. Focus then moves to the name cell either way.
	''' </summary>
	Private Sub 往療明細_往療ID_KeyDown(Sender As Object, e As KeyEventArgs)
		Dim C As Integer = 0
		C = CType(Sender.Tag, Integer)

		Select Case e.KeyCode
			Case Keys.Enter
				e.SuppressKeyPress = True
				If String.IsNullOrEmpty(Sender.Text.Trim) Then


				Else
					If String.IsNullOrEmpty(Ctrl_前患家名(C).Text.Trim) _
					AndAlso String.IsNullOrEmpty(Ctrl_住所(C).Text.Trim) Then
						' IDs are zero-padded to four digits, so "12" becomes "0012".
						' Text that is not a number is refused.
						Dim wkID As Integer
						If Integer.TryParse(Sender.Text.Trim(), wkID) = False Then
							MessageBox.Show("[患者ID]を確認して下さい。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
							Sender.SelectAll()
							Exit Sub
						End If
						Sender.Text = String.Format("{0:D4}", wkID)
						'▼データ取得
						Cmd.Parameters.Clear()
						' Cmd and Rdr are shared. Parameters are cleared before and after each
						' use, and the reader is closed on both paths, so the next user of Cmd
						' starts clean. Only the first matching row is read.
						Cmd.CommandText = "SELECT * FROM [Q_患者検索画面] WHERE (患者ID=@患者ID)"
						Cmd.Parameters.AddWithValue("@患者ID", Sender.Text)
						Rdr = Cmd.ExecuteReader
						If Rdr.HasRows = False Then
							Rdr.Close()
							Cmd.Parameters.Clear()
							MessageBox.Show("該当する[患者ID]は登録されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
							Sender.SelectAll()
							Exit Sub
						End If
						Rdr.Read()
						Ctrl_前患家名(C).Text = Rdr("患者名").ToString
						Ctrl_住所(C).Text = Rdr("住所名").ToString
						Rdr.Close()
						Cmd.Parameters.Clear()
					End If
				End If
				Ctrl_前患家名(C).Focus()
			' 検索結果CD is cleared first, so closing the dialog without a choice leaves it empty and
			' keeps focus here. An ID chosen this way is used as returned, with no four-digit
			' padding.
			Case Keys.F1
				検索結果CD = ""
				F患者Dialog.ShowDialog()
				Application.DoEvents()
				If Not String.IsNullOrEmpty(検索結果CD.Trim) Then
					Sender.Text = 検索結果CD
					'▼データ取得
					Cmd.Parameters.Clear()
					Cmd.CommandText = "SELECT * FROM [Q_患者検索画面] WHERE (患者ID=@患者ID)"
					Cmd.Parameters.AddWithValue("@患者ID", Sender.Text)
					Rdr = Cmd.ExecuteReader
					If Rdr.HasRows = False Then
						Rdr.Close()
						Cmd.Parameters.Clear()
						MessageBox.Show("該当する[患者ID]は登録されていません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
						Sender.SelectAll()
						Exit Sub
					End If
					Rdr.Read()
					Ctrl_前患家名(C).Text = Rdr("患者名").ToString
					Ctrl_住所(C).Text = Rdr("住所名").ToString
					Rdr.Close()
					Cmd.Parameters.Clear()
					Ctrl_前患家名(C).Focus()
				Else
					Sender.Focus()
					Exit Sub
				End If
		End Select
	End Sub

	Private Sub 往療明細_KeyDown(Sender As Object, e As KeyEventArgs)
		Dim C As Integer = 0
		C = CType(Sender.Tag, Integer)
		Select Case e.KeyCode
			Case Keys.Up
				e.SuppressKeyPress = True
				If C >= 1 Then
					' Removing the final row digit gives the column name, so "往療明細_住所2" becomes
					' "往療明細_住所" and focus moves to the same column one row up. This relies on a
					' one-digit suffix.
					Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 1).ToString
						Case "往療明細_往療ID" : Ctrl_往療ID(C - 1).Focus()
						Case "往療明細_前患家名" : Ctrl_前患家名(C - 1).Focus()
						Case "往療明細_住所" : Ctrl_住所(C - 1).Focus()
						Case "往療明細_距離" : Ctrl_距離(C - 1).Focus()
						Case "往療明細_特別地域" : Ctrl_特別地域(C - 1).Focus()


					End Select
				Else
					If VScrollBar.Value = 0 Then
						Select Case Sender.Name.ToString
							Case "往療明細_距離0" : 施術所_距離.Focus()
								Exit Sub
						End Select
					End If
					' Changing Value in code does not raise Scroll, so the rows are saved here
					' before the offset moves. ValueChanged then repaints, and the same control
					' now shows the row above.
					Dim wCH As Integer
					For wCH = 0 To Ctrl_行.Length - 1
						明細格納(wCH, wCH + VScrollBar.Value)
					Next
					If VScrollBar.Value > 0 Then
						VScrollBar.Value -= 1
					End If
					Sender.Focus()
				End If
			Case Keys.Down
				e.SuppressKeyPress = True
				If C < Ctrl_行.Length - 1 Then
					Select Case Mid(Sender.Name, 1, Len(Sender.Name) - 1).ToString
						Case "往療明細_往療ID" : Ctrl_往療ID(C + 1).Focus()
						Case "往療明細_前患家名" : Ctrl_前患家名(C + 1).Focus()
						Case "往療明細_住所" : Ctrl_住所(C + 1).Focus()
						Case "往療明細_距離" : Ctrl_距離(C + 1).Focus()
						Case "往療明細_特別地域" : Ctrl_特別地域(C + 1).Focus()

					End Select
				Else
					Dim wCH As Integer
					For wCH = 0 To Ctrl_行.Length - 1
						明細格納(wCH, wCH + VScrollBar.Value)
					Next
					' Scrolls only while an element lies past the window. With Maximum 7 and Value
					' 4, 7 > 7 is false, so the last window shows elements 4–7.
					If VScrollBar.Maximum > VScrollBar.Value + 3 Then
						VScrollBar.Value += 1
					End If
					Sender.Focus()
				End If
		End Select
	End Sub

	Private Sub Btn_行挿入_Click(sender As Object, e As EventArgs) Handles Btn_行挿入.Click
		' If the last active control is not a detail cell, focus simply goes back to it and
		' nothing is changed.
		If Mid(w_ActiveCtl.Name.ToString, 1, 4) <> "往療明細" Then
			w_ActiveCtl.Focus()
			Exit Sub

		End If
		Dim wCH As Integer
		Dim C As Integer
		Dim wIndexNo As Integer
		For wCH = 0 To 3
			明細格納(wCH, wCH + VScrollBar.Value)
		Next
		' The target array index is the scroll offset plus the active cell's row. With Value 3 and
		' a Tag of 1, the index is 4.
		C = CType(w_ActiveCtl.Tag, Integer)
		wIndexNo = VScrollBar.Value + C

		' Everything from the current index shifts one place down and the last row (index
		' VScrollBar.Maximum) is dropped. Array.Copy handles the overlapping ranges.
		Array.Copy(M往療明細データ, wIndexNo, M往療明細データ, wIndexNo + 1, VScrollBar.Maximum - wIndexNo)

		With M往療明細データ(wIndexNo)
			.往療ID = ""
			.前患家名 = ""
			.住所 = ""
			.距離 = ""
			.距離 = ""
			.特別地域 = 0
		End With

		' Value is unchanged here, so ValueChanged will not fire by itself; it is called directly
		' to repaint the shifted rows.
		VScrollBar_ValueChanged(VScrollBar, Nothing)
		w_ActiveCtl.Focus()

	End Sub

	Private Sub Btn_行削除_Click(sender As Object, e As EventArgs) Handles Btn_行削除.Click
		If Mid(w_ActiveCtl.Name.ToString, 1, 4) <> "往療明細" Then
			w_ActiveCtl.Focus()
			Exit Sub
		End If

		' The default button is No, so Enter alone does not delete the row.
		If MessageBox.Show("行削除しますが、よろしいですか？", "行削除",
					MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
			w_ActiveCtl.Focus()
			Exit Sub
		End If

		Dim wCH As Integer
		Dim C As Integer
		Dim wIndexNo As Integer
		For wCH = 0 To 3
			明細格納(wCH, wCH + VScrollBar.Value)
		Next
		C = CType(w_ActiveCtl.Tag, Integer)

		wIndexNo = VScrollBar.Value + C

		' Every element after the index moves up one place, and the last element is then blanked.
		Array.Copy(M往療明細データ, wIndexNo + 1, M往療明細データ, wIndexNo, M往療明細データ.Length - wIndexNo - 1)


		With M往療明細データ(M往療明細データ.Length - 1)
			.往療ID = ""
			.前患家名 = ""
			.住所 = ""
			.距離 = ""
			.特別地域 = 0
		End With
		VScrollBar_ValueChanged(VScrollBar, e)
		w_ActiveCtl.Focus()

	End Sub

	Private Sub Btn_往療ID検索_Click(sender As Object, e As EventArgs) Handles Btn_往療ID検索.Click
		' The first nine characters of the name pick out the ID column. The click reuses the F1
		' search path with a made-up key event.
		If Mid(w_ActiveCtl.Name, 1, 9).ToString = "往療明細_往療ID" Then
			往療明細_往療ID_KeyDown(w_ActiveCtl, New KeyEventArgs(Keys.F1))
		Else
			w_ActiveCtl.Focus()
		End If
	End Sub

#End Region

End Class
