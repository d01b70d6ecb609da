' Builds and previews each printable form of the 印刷シート screen, with one button handler per form.
' Most handlers take the same path: read four margins through 余白設定読込, load an .rpt file from
' Report_Path, bind it to the shared repDataSet, apply margins and parameters, store a display
' name in CRレポート名, and show the report modally in a Preview_Frm. Several handlers first write form
' input or computed values into row 0 of a repDataSet table, so that row must already exist. The
' last handler only recolours the text of three checkboxes.
Imports System.Globalization
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 印刷シート
	Inherits System.Windows.Forms.Form

	'***************************************************************************************
	'*　概　要：施術録（表面）
	'***************************************************************************************
	Private Sub Btn_施術録表面_Click(sender As Object, e As EventArgs) Handles Btn_施術録表面.Click
		' Margins are read in the order top, left, bottom, right. A return of -1 from 余白設定読込 is
		' treated as a failed INI read: the handler shows an error and returns before any report
		' is created or any status text is set.
		Dim Dvalue As Double = &H0
		Dim Top_Margin, Left_Margin, Bottom_Margin, Right_Margin As Double

		Dim MyReport As ReportDocument

		'余白設定取得(TOPMARGIN)
		Dvalue = 余白設定読込("施術録(表面)", "TOPMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Top_Margin = Dvalue

		'余白設定取得(LEFTMARGIN)
		Dvalue = 余白設定読込("施術録(表面)", "LEFTMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Left_Margin = Dvalue

		'余白設定取得(BOTTOMMARGIN)
		Dvalue = 余白設定読込("施術録(表面)", "BOTTOMMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Bottom_Margin = Dvalue

		'余白設定取得(RIGHTMARGIN)
		Dvalue = 余白設定読込("施術録(表面)", "RIGHTMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Right_Margin = Dvalue

		ToolStripStatusLabel.Text = "施術録（表面）／レポート初期化中..."
		' DoEvents lets the status label repaint before the report file is loaded and bound on the
		' UI thread.
		Application.DoEvents()

		MyReport = New ReportDocument

		With MyReport
			.FileName = Report_Path & "R施術録表面.rpt"
			' The data source is bound and refreshed before margins and parameters are set on the
			' report.
			.SetDataSource(repDataSet)
			.Refresh()

			'印刷オプション
			Dim po As CrystalDecisions.Shared.PageMargins = .PrintOptions.PageMargins
			' Each margin is multiplied by 10 and then by 56.6929 twips per millimetre, so the INI
			' value is in centimetres. For example, 1.5 becomes 15 mm, then 850.39, and CInt gives
			' 850 twips.
			po.topMargin = CInt(Top_Margin * 10 * 56.6929)
			po.leftMargin = CInt(Left_Margin * 10 * 56.6929)
			po.bottomMargin = CInt(Bottom_Margin * 10 * 56.6929)
			po.rightMargin = CInt(Right_Margin * 10 * 56.6929)

			' The edited margin values reach the report only through this call.
			.PrintOptions.ApplyPageMargins(po)

			' The company name parameter joins M会社名1 and M会社名2 with no separator between them.
			.SetParameterValue("会社名", M会社名1 & M会社名2)
		End With

		' CRレポート名 is set before the preview opens, so it holds this form's name while the dialog
		' is shown.
		CRレポート名 = "施術録（表面）"

		' ShowDialog is modal, so execution stays here until the preview is closed. The report is
		' disposed only after that.
		Using ObjPreview As New Preview_Frm
			ObjPreview.CrystalReportViewer.ReportSource = MyReport
			ToolStripStatusLabel.Text = "プレビュー起動中..."
			Application.DoEvents()
			ObjPreview.CrystalReportViewer.Zoom(100)
			ObjPreview.ShowDialog(Me)
			ObjPreview.Dispose()
		End Using

		MyReport.Dispose()
		MyReport = Nothing

		ToolStripStatusLabel.Text = ""
	End Sub
	'***************************************************************************************
	'*　概　要：施術録（裏面）
	'***************************************************************************************
	Private Sub Btn_施術録裏面_Click(sender As Object, e As EventArgs) Handles Btn_施術録裏面.Click
		' 領収日変更対応
		repDataSet.tblレセプト施術(0)("領収日_年号") = 領収年号.Text
		' The receipt date is copied into the dataset before the margins are read. A later failed
		' margin read therefore still leaves the edited date in repDataSet. The era text is copied
		' untrimmed, while year, month and day are trimmed.
		repDataSet.tblレセプト施術(0)("領収日_年") = 領収年.Text.Trim
		repDataSet.tblレセプト施術(0)("領収日_月") = 領収月.Text.Trim
		repDataSet.tblレセプト施術(0)("領収日_日") = 領収日.Text.Trim

		Dim Dvalue As Double = &H0
		Dim Top_Margin, Left_Margin, Bottom_Margin, Right_Margin As Double

		Dim MyReport As ReportDocument

		'余白設定取得(TOPMARGIN)
		Dvalue = 余白設定読込("施術録(裏面)", "TOPMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Top_Margin = Dvalue

		'余白設定取得(LEFTMARGIN)
		Dvalue = 余白設定読込("施術録(裏面)", "LEFTMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Left_Margin = Dvalue

		'余白設定取得(BOTTOMMARGIN)
		Dvalue = 余白設定読込("施術録(裏面)", "BOTTOMMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Bottom_Margin = Dvalue

		'余白設定取得(RIGHTMARGIN)
		Dvalue = 余白設定読込("施術録(裏面)", "RIGHTMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Right_Margin = Dvalue

		ToolStripStatusLabel.Text = "施術録（裏面）／レポート初期化中..."
		Application.DoEvents()

		MyReport = New ReportDocument

		With MyReport
			' The back side gets margins but no report parameters, unlike the front side.
			.FileName = Report_Path & "R施術録裏面.rpt"
			.SetDataSource(repDataSet)
			.Refresh()

			'印刷オプション
			Dim po As CrystalDecisions.Shared.PageMargins = .PrintOptions.PageMargins
			po.topMargin = CInt(Top_Margin * 10 * 56.6929)
			po.leftMargin = CInt(Left_Margin * 10 * 56.6929)
			po.bottomMargin = CInt(Bottom_Margin * 10 * 56.6929)
			po.rightMargin = CInt(Right_Margin * 10 * 56.6929)

			.PrintOptions.ApplyPageMargins(po)
		End With

		CRレポート名 = "施術録（裏面）"

		Using ObjPreview As New Preview_Frm
			ObjPreview.CrystalReportViewer.ReportSource = MyReport
			ToolStripStatusLabel.Text = "プレビュー起動中..."
			Application.DoEvents()
			ObjPreview.CrystalReportViewer.Zoom(100)
			ObjPreview.ShowDialog(Me)
			ObjPreview.Dispose()
		End Using

		MyReport.Dispose()

		ToolStripStatusLabel.Text = ""
	End Sub
	'***************************************************************************************
	'*　概　要：レセプト
	'***************************************************************************************
	Private Sub Btn_レセプト_Click(sender As Object, e As EventArgs) Handles Btn_レセプト.Click
		' The base name gets suffixes and prefixes below to pick the .rpt file.
		Dim Tosho_Rpt_Name As String = "Rレセプト"
		Dim Dvalue As Double = &H0
		Dim Top_Margin, Left_Margin, Bottom_Margin, Right_Margin As Double

		Dim MyReport As ReportDocument

		'余白設定取得(印刷様式=>TYPE)
		Dvalue = 余白設定読込("レセプト様式", "TYPE", 0)
		' A TYPE value of 0 in the レセプト様式 section selects the 旧様式 layout. Any other non-negative
		' value keeps the base name.
		If Dvalue = 0 Then
			Tosho_Rpt_Name &= "旧様式"
		End If

		If M月度 <= "2024/09/01" Then Tosho_Rpt_Name &= "旧様式"

		'委任欄氏名FLG
		If Chk_申請者名印字FLG.Enabled Then
			' The flag is written only while the checkbox is enabled. When it is disabled,
			' whatever value patient row 0 already holds is printed.
			If Chk_申請者名印字FLG.Checked Then
				repDataSet.tblレセプト患者.Rows(0)("委任欄氏名FLG") = CInt(1)
			Else
				repDataSet.tblレセプト患者.Rows(0)("委任欄氏名FLG") = CInt(0)
			End If
		End If

		'余白設定取得(TOPMARGIN)
		Dvalue = 余白設定読込("レセプト", "TOPMARGIN", 0)
		' These margin reads use the レセプト section. The failure check happens after the patient
		' flag above has already been written.
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Top_Margin = Dvalue

		'余白設定取得(LEFTMARGIN)
		Dvalue = 余白設定読込("レセプト", "LEFTMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Left_Margin = Dvalue

		'余白設定取得(BOTTOMMARGIN)
		Dvalue = 余白設定読込("レセプト", "BOTTOMMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Bottom_Margin = Dvalue

		'余白設定取得(RIGHTMARGIN)
		Dvalue = 余白設定読込("レセプト", "RIGHTMARGIN", 0)
		If Dvalue = -1 Then
			MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Return
		End If
		Right_Margin = Dvalue

		ToolStripStatusLabel.Text = "レセプト／レポート初期化中..."
		Application.DoEvents()

		MyReport = New ReportDocument

		With MyReport
			' The radio buttons choose the file. For example, with the old layout chosen, 標準 gives
			' Rレセプト旧様式.rpt, データ gives dRレセプト旧様式.rpt, and the remaining choice gives
			' dRレセプト旧様式施術.rpt.
			If rbtn_標準.Checked Then
				.FileName = Report_Path & Tosho_Rpt_Name & ".rpt"
			ElseIf rbtn_データ.Checked Then
				.FileName = Report_Path & "d" & Tosho_Rpt_Name & ".rpt"
			Else
				.FileName = Report_Path & "d" & Tosho_Rpt_Name & "施術.rpt"
			End If
			.SetDataSource(repDataSet)
			.Refresh()

			'印刷オプション
			Dim po As CrystalDecisions.Shared.PageMargins = .PrintOptions.PageMargins
			po.topMargin = CInt(Top_Margin * 10 * 56.6929)
			po.leftMargin = CInt(Left_Margin * 10 * 56.6929)
			po.bottomMargin = CInt(Bottom_Margin * 10 * 56.6929)
			po.rightMargin = CInt(Right_Margin * 10 * 56.6929)

			.PrintOptions.ApplyPageMargins(po)

			' Parameters are set on the main report and, through the third argument, on the named
			' subreports. Every flag here is given 0.
			.SetParameterValue("印刷様式FLG", CInt(0))

			.SetParameterValue("印刷様式FLG", CInt(0), "摘要")

			.SetParameterValue("施術印字FLG", CInt(0))
			.SetParameterValue("施術印字FLG", CInt(0), "マッサージ")
			.SetParameterValue("施術印字FLG", CInt(0), "鍼灸")
			.SetParameterValue("施術印字FLG", CInt(0), "施術日")
		End With

		' The display name differs from the file name stem.
		CRレポート名 = "療養費支給申請書（レセプト）"

		Using ObjPreview As New Preview_Frm
			ObjPreview.CrystalReportViewer.ReportSource = MyReport
			ToolStripStatusLabel.Text = "プレビュー起動中..."
			Application.DoEvents()
			ObjPreview.CrystalReportViewer.Zoom(100)
			ObjPreview.ShowDialog(Me)
			ObjPreview.Dispose()
		End Using

		MyReport.Dispose()

		ToolStripStatusLabel.Text = ""
	End Sub
	'***************************************************************************************
	'*　概　要：状態記入書
	'***************************************************************************************
	Private Sub Btn_状態記入書_Click(sender As Object, e As EventArgs) Handles Btn_状態記入書.Click
		ToolStripStatusLabel.Text = "状態記入書／頻回月　集計中..."
		Application.DoEvents()
		Dim D事業所記載日 As Date
		' The result of this parse is not checked. If it fails, D事業所記載日 stays at Date.MinValue and
		' that value is still passed on below.
		Date.TryParse(患者シート.年号.Text & 患者シート.年.Text.Trim & "年" & 患者シート.月.Text.Trim & "月" & 患者シート.日.Text.Trim & "日",
							CI_jaJP, DateTimeStyles.AssumeLocal, D事業所記載日)
		Dim D初診日 As Date
		' The frequent-month lookup and the row updates run only when the first-treatment date
		' parses. Otherwise row 0 of tbl状態記入書 is left as it was.
		If Date.TryParse(F傷病シート.初療年号.Text & F傷病シート.初療年.Text.Trim & "年" & F傷病シート.初療月.Text.Trim & "月" & F傷病シート.初療日.Text.Trim & "日",
							CI_jaJP, DateTimeStyles.AssumeLocal, D初診日) Then
			状態記入書_頻回確認(lbl_患者名.Text, D事業所記載日.ToString("yyyy/M/d"), D初診日.ToString("yyyy/M/d"))
			With repDataSet.tbl状態記入書.Rows(0)
				' An empty era in entry 0 is read as "no result". In that case only the five era
				' columns are filled, from M月度. Otherwise entries 0 to 4 of Z状態記入書頻回 are copied
				' into columns 1 to 5.
				If Not String.IsNullOrEmpty(Z状態記入書頻回(0).年号) Then
					.Item("頻回年号1") = Z状態記入書頻回(0).年号
					.Item("頻回年1") = Z状態記入書頻回(0).年
					.Item("頻回月1") = Z状態記入書頻回(0).月
					.Item("頻回年号2") = Z状態記入書頻回(1).年号
					.Item("頻回年2") = Z状態記入書頻回(1).年
					.Item("頻回月2") = Z状態記入書頻回(1).月
					.Item("頻回年号3") = Z状態記入書頻回(2).年号
					.Item("頻回年3") = Z状態記入書頻回(2).年
					.Item("頻回月3") = Z状態記入書頻回(2).月
					.Item("頻回年号4") = Z状態記入書頻回(3).年号
					.Item("頻回年4") = Z状態記入書頻回(3).年
					.Item("頻回月4") = Z状態記入書頻回(3).月
					.Item("頻回年号5") = Z状態記入書頻回(4).年号
					.Item("頻回年5") = Z状態記入書頻回(4).年
					.Item("頻回月5") = Z状態記入書頻回(4).月
				Else
					' The era comes from M月度 formatted with the "gg" specifier under CI_jaJP.
					.Item("頻回年号1") = Date.Parse(M月度).ToString("gg", CI_jaJP)
					.Item("頻回年号2") = Date.Parse(M月度).ToString("gg", CI_jaJP)
					.Item("頻回年号3") = Date.Parse(M月度).ToString("gg", CI_jaJP)
					.Item("頻回年号4") = Date.Parse(M月度).ToString("gg", CI_jaJP)
					.Item("頻回年号5") = Date.Parse(M月度).ToString("gg", CI_jaJP)
				End If
			End With
		End If

		ToolStripStatusLabel.Text = "状態記入書／レポート初期化中..."
		Application.DoEvents()

		' No margin settings are read or applied for this form.
		Dim MyReport As New ReportDocument

		With MyReport
			.FileName = Report_Path & "R状態記入書.rpt"
			.SetDataSource(repDataSet)
			.Refresh()
		End With

		CRレポート名 = "状態記入書"

		Using ObjPreview As New Preview_Frm
			ObjPreview.CrystalReportViewer.ReportSource = MyReport
			ToolStripStatusLabel.Text = "プレビュー起動中..."
			Application.DoEvents()
			ObjPreview.CrystalReportViewer.Zoom(100)
			ObjPreview.ShowDialog(Me)
			ObjPreview.Dispose()
		End Using

		MyReport.Dispose()

		ToolStripStatusLabel.Text = ""
	End Sub
	'***************************************************************************************
	'*　概　要：往療内訳表
	'***************************************************************************************
	Private Sub Btn_往療内訳表_Click(sender As Object, e As EventArgs) Handles Btn_往療内訳表.Click
		往療内訳表データ作成(0)

		ToolStripStatusLabel.Text = "往療内訳表／レポート初期化中..."
		Application.DoEvents()

		Dim MyReport As New ReportDocument

		With MyReport
			.FileName = Report_Path & "R往療内訳表.rpt"
			.SetDataSource(repDataSet)
			.Refresh()

			' The three parameters split M月度 into era, year and month. The year drops leading
			' zeros, so a "yy" result of 05 is passed as 5, and the month is passed as an integer.
			.SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
			.SetParameterValue("月度（年）", Date.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"c))
			.SetParameterValue("月度（月）", Date.Parse(M月度).Month)
		End With

		CRレポート名 = "往療内訳表"

		Using ObjPreview As New Preview_Frm
			ObjPreview.CrystalReportViewer.ReportSource = MyReport
			ToolStripStatusLabel.Text = "プレビュー起動中..."
			Application.DoEvents()
			ObjPreview.CrystalReportViewer.Zoom(100)
			ObjPreview.ShowDialog(Me)
			ObjPreview.Dispose()
		End Using

		MyReport.Dispose()

		ToolStripStatusLabel.Text = ""
	End Sub
	'***************************************************************************************
	'*　概　要：施術報告書
	'***************************************************************************************
	Private Sub Btn_施術報告書_Click(sender As Object, e As EventArgs) Handles Btn_施術報告書.Click
		ToolStripStatusLabel.Text = "施術報告書／レポート初期化中..."
		Application.DoEvents()

		Dim MyReport As New ReportDocument

		With MyReport
			.FileName = Report_Path & "R施術報告書.rpt"
			.SetDataSource(repDataSet)
			.Refresh()

			' IIf passes 1 when chk_医師名 is checked and 0 otherwise. The same flag drives the next
			' two forms as well.
			.SetParameterValue("医師名FLG", IIf(chk_医師名.Checked, CInt(1), CInt(0)))
		End With

		CRレポート名 = "施術報告書"

		Using ObjPreview As New Preview_Frm
			ObjPreview.CrystalReportViewer.ReportSource = MyReport
			ToolStripStatusLabel.Text = "プレビュー起動中..."
			Application.DoEvents()
			ObjPreview.CrystalReportViewer.Zoom(100)
			ObjPreview.ShowDialog(Me)
			ObjPreview.Dispose()
		End Using

		MyReport.Dispose()
		MyReport = Nothing

		ToolStripStatusLabel.Text = ""
	End Sub
	'***************************************************************************************
	'*　概　要：再同意依頼書
	'***************************************************************************************
	Private Sub Btn_再同意依頼書_Click(sender As Object, e As EventArgs) Handles Btn_再同意依頼書.Click
		ToolStripStatusLabel.Text = "再同意依頼書／レポート初期化中..."
		Application.DoEvents()

		Dim MyReport As New ReportDocument

		With MyReport
			' Apart from the file name and display name, this handler is the same as the
			' report-form handler above it.
			.FileName = Report_Path & "R再同意依頼書.rpt"
			.SetDataSource(repDataSet)
			.Refresh()

			.SetParameterValue("医師名FLG", IIf(chk_医師名.Checked, CInt(1), CInt(0)))
		End With

		CRレポート名 = "再同意依頼状"

		Using ObjPreview As New Preview_Frm
			ObjPreview.CrystalReportViewer.ReportSource = MyReport
			ToolStripStatusLabel.Text = "プレビュー起動中..."
			Application.DoEvents()
			ObjPreview.CrystalReportViewer.Zoom(100)
			ObjPreview.ShowDialog(Me)
			ObjPreview.Dispose()
		End Using

		MyReport.Dispose()
		MyReport = Nothing

		ToolStripStatusLabel.Text = ""
	End Sub
	'***************************************************************************************
	'*　概　要：高診依頼書
	'***************************************************************************************
	Private Sub Btn_高診依頼書_Click(sender As Object, e As EventArgs) Handles Btn_高診依頼書.Click
		ToolStripStatusLabel.Text = "ご高診依頼書／レポート初期化中..."
		Application.DoEvents()

		Dim MyReport As New ReportDocument

		With MyReport
			' Apart from the file name and display name, this handler is the same as the two
			' handlers above it.
			.FileName = Report_Path & "R高診依頼書.rpt"
			.SetDataSource(repDataSet)
			.Refresh()

			.SetParameterValue("医師名FLG", IIf(chk_医師名.Checked, CInt(1), CInt(0)))
		End With

		CRレポート名 = "ご高診依頼書"

		Using ObjPreview As New Preview_Frm
			ObjPreview.CrystalReportViewer.ReportSource = MyReport
			ToolStripStatusLabel.Text = "プレビュー起動中..."
			Application.DoEvents()
			ObjPreview.CrystalReportViewer.Zoom(100)
			ObjPreview.ShowDialog(Me)
			ObjPreview.Dispose()
		End Using

		MyReport.Dispose()
		MyReport = Nothing

		ToolStripStatusLabel.Text = ""
	End Sub

	''' <summary>
	''' One handler serves three checkboxes. Sender is typed Object, so Checked and ForeColor are
	''' resolved by late binding, which needs Option Strict to be off. Checked boxes show blue text,
	''' and unchecked ones return to the system control text colour.
	''' </summary>
	Private Sub chk_医師名_CheckedChanged(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles chk_医師名.CheckedChanged, Chk_領収日なし.CheckedChanged, Chk_申請者名印字FLG.CheckedChanged
		'文字色変更
		If Sender.Checked = True Then
			Sender.ForeColor = Color.MediumBlue
		Else
			Sender.ForeColor = SystemColors.ControlText
		End If
	End Sub
End Class
