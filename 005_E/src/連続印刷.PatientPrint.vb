' Handlers on the 連続印刷 form that print one patient's documents through Crystal Reports previews,
' plus three radio buttons that choose the receipt layout. Every print handler follows the same
' order: it stops when no patient name is shown, clears the shared repDataSet, fills it through
' data-building routines keyed by txt_患者ID, and loads an .rpt file from Report_Path. It then binds
' the dataset, refreshes, and applies margins and parameters. The report opens modally in
' Preview_Frm and is disposed afterwards. Application.DoEvents lets the status text repaint during
' the blocking work.
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class 連続印刷
    Inherits System.Windows.Forms.Form

    Private Sub Btn_施術録表面_Click(sender As System.Object, e As System.EventArgs) Handles Btn_施術録表面.Click
        '施術録（表面）
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        ' The dataset is shared by all handlers, so it is emptied first to keep rows from an
        ' earlier print out of this report.
        repDataSet.Clear()

        ToolStripStatusLabel.Text = "印刷データ作成中..."
        ' DoEvents lets the status label repaint before the data building below blocks the UI
        ' thread.
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ' Called under this document's own name before the w上余白 to w右余白 values are read below, so
        ' each document can keep separate margins.
        Call 余白設定("施術録(表面)")

        ToolStripStatusLabel.Text = "施術録（表面）／レポート初期化中..."
        Application.DoEvents()

        Dim rpt施術録表面 As New ReportDocument
        With rpt施術録表面
            .FileName = Report_Path & "\R施術録表面.rpt"       '作成するレポート
            .SetDataSource(repDataSet)
            ' In every handler SetDataSource comes before Refresh, and parameter values are set
            ' only after Refresh.
            .Refresh()
        End With
        Dim pageMgn施術録表面 As CrystalDecisions.Shared.PageMargins = rpt施術録表面.PrintOptions.PageMargins

        ' Crystal page margins are in twips, and 56.6929 is twips per millimetre (1440 / 25.4).
        ' Each stored value is first multiplied by 10, so 1.5 gives 15 × 56.6929 ≈ 850 twips,
        ' which is converted implicitly to the integer margin field.
        pageMgn施術録表面.topMargin = w上余白 * 10 * 56.6929
        pageMgn施術録表面.leftMargin = w左余白 * 10 * 56.6929
        pageMgn施術録表面.bottomMargin = w下余白 * 10 * 56.6929
        pageMgn施術録表面.rightMargin = w右余白 * 10 * 56.6929
        rpt施術録表面.PrintOptions.ApplyPageMargins(pageMgn施術録表面)
        ' Both company-name parts are joined without a separator. Of the two 施術録 sides, only the
        ' front sets this parameter.
        rpt施術録表面.SetParameterValue("会社名", M会社名1 & M会社名2)

        CRレポート名 = "施術録（表面）"         'Preview起動

        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rpt施術録表面
            stfrm.CrystalReportViewer.Zoom(100)
            ' ShowDialog blocks until the preview is closed, so the report below is disposed only
            ' after the user has finished with it.
            stfrm.ShowDialog(Me)
            stfrm.Dispose()
        End Using
        rpt施術録表面.Dispose()
        rpt施術録表面 = Nothing

        ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub Btn_施術録裏面_Click(sender As System.Object, e As System.EventArgs) Handles Btn_施術録裏面.Click
        '施術録（裏面）
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        Call 余白設定("施術録(裏面)")

        ToolStripStatusLabel.Text = "施術録（裏面）／レポート初期化中..."
        Application.DoEvents()

        Dim rpt施術録裏面 As New ReportDocument
        With rpt施術録裏面
            .FileName = Report_Path & "\R施術録裏面.rpt"       '作成するレポート
            .SetDataSource(repDataSet)
            .Refresh()
        End With
        Dim pageMgn施術録裏面 As CrystalDecisions.Shared.PageMargins = rpt施術録裏面.PrintOptions.PageMargins

        pageMgn施術録裏面.topMargin = w上余白 * 10 * 56.6929
        pageMgn施術録裏面.leftMargin = w左余白 * 10 * 56.6929
        pageMgn施術録裏面.bottomMargin = w下余白 * 10 * 56.6929
        pageMgn施術録裏面.rightMargin = w右余白 * 10 * 56.6929
        rpt施術録裏面.PrintOptions.ApplyPageMargins(pageMgn施術録裏面)

        CRレポート名 = "施術録（裏面）"         'Preview起動

        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rpt施術録裏面
            stfrm.CrystalReportViewer.Zoom(100)
            stfrm.ShowDialog(Me)
            stfrm.Dispose()
        End Using
        rpt施術録裏面.Dispose()
        rpt施術録裏面 = Nothing

        ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub Btn_レセプト_Click(sender As System.Object, e As System.EventArgs) Handles Btn_レセプト.Click
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        Dim re_Report As String = "Rレセプト"
        ' The base name gets the 旧様式 suffix when the stored レセプト様式 TYPE setting reads as 0.
        If (余白設定読込("レセプト様式", "TYPE", 0)) = 0 Then
            re_Report = re_Report & "旧様式"          '新旧様式判定
        End If
        ' This compares the month as text, so the order is correct only when M月度 uses the same
        ' zero-padded year/month/day layout as the literal.
        If M月度 <= "2024/09/01" Then
            re_Report = re_Report & "旧様式"          '新旧様式判定
        End If

        Call 余白設定("レセプト")

        ToolStripStatusLabel.Text = "レセプト／レポート初期化中..."
        Application.DoEvents()

        Dim rptレセプト As New ReportDocument       'リテラル対応
        With rptレセプト
            ' The radio buttons choose the file. 標準 uses the plain name, データ uses the d-prefixed
            ' data-entry layout, and otherwise (施術 checked) the d-prefixed name takes a 施術 suffix.
            ' For example, with TYPE 1 and データ checked the result is Report_Path & "dRレセプト.rpt".
            If rbtn_標準.Checked = True Then
                .FileName = Report_Path & re_Report & ".rpt"        '作成するレポート
            ElseIf rbtn_データ.Checked = True Then
                .FileName = Report_Path & "d" & re_Report & ".rpt"        'データ入力用
            Else
                .FileName = Report_Path & "d" & re_Report & "施術.rpt"        'データ入力用
            End If

            .SetDataSource(repDataSet)
            .Refresh()
            Dim pageMgnレセプト As CrystalDecisions.Shared.PageMargins = .PrintOptions.PageMargins
            pageMgnレセプト.topMargin = w上余白 * 10 * 56.6929
            pageMgnレセプト.leftMargin = w左余白 * 10 * 56.6929
            pageMgnレセプト.bottomMargin = w下余白 * 10 * 56.6929
            pageMgnレセプト.rightMargin = w右余白 * 10 * 56.6929
            .PrintOptions.ApplyPageMargins(pageMgnレセプト)

            '療養費支給申請書（レセプト 標準様式）／療養（補装具）費支給申請書（レセプト 標準様式）
            '療養費支給申請書（レセプト データ入力用様式）／療養（補装具）費支給申請書（レセプト データ入力用様式）
            .SetParameterValue("印刷様式FLG", 0)
            ' Each flag is set on the main report and then by name on its subreports (摘要, マッサージ,
            ' 鍼灸, 施術日) through the overload that takes a subreport name.
            .SetParameterValue("印刷様式FLG", 0, "摘要")

            .SetParameterValue("施術印字FLG", 0)
            .SetParameterValue("施術印字FLG", 0, "マッサージ")
            .SetParameterValue("施術印字FLG", 0, "鍼灸")
            .SetParameterValue("施術印字FLG", 0, "施術日")
        End With

        CRレポート名 = "療養費支給申請書（レセプト）"

        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rptレセプト
            stfrm.CrystalReportViewer.Zoom(100)
            stfrm.ShowDialog(Me)
            stfrm.Dispose()
        End Using
        ' The variable is not reset to Nothing here; it simply goes out of scope when the handler
        ' ends.
        rptレセプト.Dispose()
        ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub Btn_施術報告書_Click(sender As System.Object, e As System.EventArgs) Handles Btn_施術報告書.Click
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        ' This report is filled by 施術報告書データ作成 alone, without the receipt data routine, and takes
        ' no margin settings.
        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        施術報告書データ作成(txt_患者ID.Text)

        ToolStripStatusLabel.Text = "施術報告書／レポート初期化中..."
        Application.DoEvents()

        Dim rpt施術報告書 As New ReportDocument
        With rpt施術報告書
            .FileName = Report_Path & "\R施術報告書.rpt"       '作成するレポート
            .SetDataSource(repDataSet)
            .Refresh()
        End With

        ' 医師名FLG is fixed at 0 for single-patient printing.
        rpt施術報告書.SetParameterValue("医師名FLG", 0)

        CRレポート名 = "施術報告書"         'Preview起動
        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rpt施術報告書
            stfrm.CrystalReportViewer.Zoom(100)
            stfrm.ShowDialog(Me)
            stfrm.Dispose()
        End Using
        rpt施術報告書.Dispose()
        rpt施術報告書 = Nothing

        ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub Btn_往療内訳表_Click(sender As System.Object, e As System.EventArgs) Handles Btn_往療内訳表.Click
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        ' The receipt data is built first, and 往療内訳表データ作成(0) then adds the visit breakdown to the
        ' same dataset.
        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        往療内訳表データ作成(0)

        ToolStripStatusLabel.Text = "往療内訳表 レポート初期化中..."
        Application.DoEvents()

        Dim rpt往療内訳表 As New ReportDocument
        With rpt往療内訳表
            .FileName = Report_Path & "\R往療内訳表.rpt"       '作成するレポート
            .SetDataSource(repDataSet)
            .Refresh()
            ' M月度 is parsed again for each parameter and split into era, year and month under
            ' CI_jaJP. TrimStart drops a leading zero, so a year formatted as "05" prints as "5".
            .SetParameterValue("月度（年号）", DateTime.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", DateTime.Parse(M月度).ToString("yy", CI_jaJP).TrimStart("0"c))
            .SetParameterValue("月度（月）", DateTime.Parse(M月度).Month)

        End With


        CRレポート名 = "往療内訳表"         'Preview起動
        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rpt往療内訳表
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()

            ' Zoom(2) opens the viewer at whole-page view, while the value 100 used elsewhere
            ' means 100 percent.
            stfrm.CrystalReportViewer.Zoom(2)

            stfrm.ShowDialog(Me)
            stfrm.Dispose()


        End Using
        rpt往療内訳表.Dispose()
        rpt往療内訳表 = Nothing

        ToolStripStatusLabel.Text = ""


    End Sub

    Private Sub Btn_状態記入書_Click(sender As System.Object, e As System.EventArgs) Handles Btn_状態記入書.Click
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        ' Receipt data is built before 状態記入書データ作成, and both are keyed by the same patient ID.
        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)
        状態記入書データ作成(txt_患者ID.Text)

        ToolStripStatusLabel.Text = "状態記入書 レポート初期化中..."
        Application.DoEvents()

        Dim rpt状態記入書 As New ReportDocument
        With rpt状態記入書
            .FileName = Report_Path & "\R状態記入書.rpt"       '作成するレポート
            .SetDataSource(repDataSet)
            .Refresh()
        End With

        CRレポート名 = "状態記入書"         'Preview起動
        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rpt状態記入書
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()

            stfrm.CrystalReportViewer.Zoom(2)

            stfrm.ShowDialog(Me)
            stfrm.Dispose()


        End Using
        rpt状態記入書.Dispose()
        rpt状態記入書 = Nothing

        ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub Btn_様式用紙_Click(sender As System.Object, e As System.EventArgs) Handles Btn_様式用紙.Click
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ' Same TYPE test as the receipt button, but without the month check, and the standard file
        ' is always used whatever the radio buttons say.
        Dim re_Report As String = "Rレセプト"
        If (余白設定読込("レセプト様式", "TYPE", 0)) = 0 Then
            re_Report = re_Report & "旧様式"          '新旧様式判定
        End If

        Call 余白設定("レセプト")

        ToolStripStatusLabel.Text = "レセプト／レポート初期化中..."
        Application.DoEvents()

        Dim rptレセプト As New ReportDocument       'リテラル対応
        rptレセプト.FileName = Report_Path & re_Report & ".rpt"       '作成するレポート
        rptレセプト.SetDataSource(repDataSet)
        With rptレセプト
            .Refresh()
            Dim pageMgnレセプト As CrystalDecisions.Shared.PageMargins = .PrintOptions.PageMargins
            pageMgnレセプト.topMargin = w上余白 * 10 * 56.6929
            pageMgnレセプト.leftMargin = w左余白 * 10 * 56.6929
            pageMgnレセプト.bottomMargin = w下余白 * 10 * 56.6929
            pageMgnレセプト.rightMargin = w右余白 * 10 * 56.6929
            .PrintOptions.ApplyPageMargins(pageMgnレセプト)
            '療養費支給申請書（レセプト 標準様式）／療養（補装具）費支給申請書（レセプト 標準様式）
            '療養費支給申請書（レセプト データ入力用様式）／療養（補装具）費支給申請書（レセプト データ入力用様式）
            .SetParameterValue("印刷様式FLG", 0)
            .SetParameterValue("印刷様式FLG", 0, "摘要")
            ' 施術印字FLG is 1 on the main report and all three subreports. That is the only parameter
            ' difference from the receipt button, which passes 0.
            .SetParameterValue("施術印字FLG", 1)
            .SetParameterValue("施術印字FLG", 1, "マッサージ")
            .SetParameterValue("施術印字FLG", 1, "鍼灸")
            .SetParameterValue("施術印字FLG", 1, "施術日")

        End With
        CRレポート名 = "療養費支給申請書（様式用紙／施術なし）"
        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rptレセプト
            stfrm.CrystalReportViewer.Zoom(100)
            stfrm.ShowDialog(Me)
            stfrm.Dispose()
        End Using
        rptレセプト.Dispose()
        ToolStripStatusLabel.Text = ""
    End Sub

    Private Sub Btn_データ入力_Click(sender As System.Object, e As System.EventArgs) Handles Btn_データ入力.Click
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        'カレンダー作成
        ToolStripStatusLabel.Text = "※※　カレンダー 設定中　※※"

        ' The sheet is for the month after M月度, and AddMonths clamps the day at month end. Weekday
        ' below is taken from now月 itself, so the grid lines up with the 1st only when M月度 is the
        ' first of its month.
        Dim now月 As Date = DateTime.Parse(M月度).AddMonths(1)

        ' A single row holds the patient ID in column 0 and the day numbers laid out as a calendar
        ' grid.
        Dim row入力 As DataRow = repDataSet.tblデータ入力用シート.NewRow
        Dim dd As Integer

        row入力(0) = txt_患者ID.Text

        ' Weekday returns 1 for Sunday through 7 for Saturday, and that becomes the column of day
        ' 1; each later day moves one column right. A 31-day month starting on Wednesday (4) fills
        ' columns 4 to 34. A Saturday start reaches column 37, so the table needs at least 38
        ' columns.
        dd = Weekday(now月)

        ' The Date goes through CStr and DateTime.Parse only to get its year and month for
        ' DaysInMonth.
        For im As Integer = 1 To DateTime.DaysInMonth(DateTime.Parse(CStr(now月)).Year, DateTime.Parse(CStr(now月)).Month)
            row入力(dd) = im
            dd = dd + 1
        Next

        repDataSet.tblデータ入力用シート.Rows.Add(row入力)

        ToolStripStatusLabel.Text = "データ入力用シート（表面）レポート初期化中..."
        Application.DoEvents()

        ' The front and back sheets open one after the other; the back preview appears only after
        ' the front is closed. Both read the same dataset and month parameters.
        Dim rptデータ入力用シート表面 As New ReportDocument
        With rptデータ入力用シート表面
            .FileName = Report_Path & "\Rデータ入力用シート.rpt"       '作成するレポート
            .SetDataSource(repDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", now月.ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", now月.ToString("yy", CI_jaJP).TrimStart("0"c))
            .SetParameterValue("月度（月）", now月.Month)

        End With
        CRレポート名 = "データ入力用シート"         'Preview起動
        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rptデータ入力用シート表面
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()

            stfrm.CrystalReportViewer.Zoom(2)

            stfrm.ShowDialog(Me)
            stfrm.Dispose()
        End Using
        rptデータ入力用シート表面.Dispose()
        rptデータ入力用シート表面 = Nothing

        ToolStripStatusLabel.Text = "データ入力用シート（裏面）レポート初期化中..."
        Application.DoEvents()

        Dim rptデータ入力用シート裏面 As New ReportDocument
        With rptデータ入力用シート裏面
            .FileName = Report_Path & "\Rデータ入力用シート裏面.rpt"       '作成するレポート
            .SetDataSource(repDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", now月.ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", now月.ToString("yy", CI_jaJP).TrimStart("0"c))
            .SetParameterValue("月度（月）", now月.Month)

        End With
        CRレポート名 = "データ入力用シート（裏面）"         'Preview起動
        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rptデータ入力用シート裏面
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            stfrm.CrystalReportViewer.Zoom(2)
            stfrm.ShowDialog(Me)
            stfrm.Dispose()
        End Using
        rptデータ入力用シート裏面.Dispose()
        rptデータ入力用シート裏面 = Nothing
        ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub Btn_領収書施術_Click(Sender As System.Object, e As System.EventArgs) Handles Btn_領収書施術.Click
        If String.IsNullOrEmpty(lbl_患者名.Text.Trim) Then
            MessageBox.Show("個別印刷する患者を選択して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_患者ID.Focus()
            Exit Sub
        End If

        repDataSet.Clear()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()

        レセプト印刷データ作成(txt_患者ID.Text)

        ' A row is added with the patient ID as its first column, because the lines below write to
        ' tbl領収書(0), which must already exist.
        repDataSet.tbl領収書.Rows.Add(txt_患者ID.Text)
        領収書_月間データ作成(0)
        ' Z_償還払FLG is copied in after 領収書_月間データ作成(0) has run.
        repDataSet.tbl領収書(0)("償還払FLG") = Z_償還払FLG


        'E_患者シートより取得
        Dim w_have_保険外_年号 As String = ""
        Dim w_have_保険外_年 As String = ""
        Dim w_have_保険外_月 As String = ""
        Dim w_have_保険外_日 As String = ""

        ' The patient ID is embedded in the SQL with single quotes doubled, so an ID containing an
        ' apostrophe still forms a valid string literal.
        Cmd.CommandText = "SELECT [領収書（年号）],[領収書（年）],[領収書（月）],[領収書（日）],[領収書（その他）],[領収書（その他名称）] " &
                    " FROM [E_患者シート] WHERE (患者ID='" & txt_患者ID.Text.Replace("'", "''") & "')"
        Rdr = Cmd.ExecuteReader
        ' Only the first matching row is read. With no match, the date strings stay empty and the
        ' non-insurance name and fee columns are left as they were.
        If Rdr.HasRows Then
            Rdr.Read()
            w_have_保険外_年号 = Rdr("領収書（年号）").ToString
            w_have_保険外_年 = Rdr("領収書（年）").ToString
            w_have_保険外_月 = Rdr("領収書（月）").ToString
            w_have_保険外_日 = Rdr("領収書（日）").ToString
            repDataSet.tbl領収書(0)("保険外名称") = Rdr("領収書（その他名称）").ToString
            ' The fee is copied as the raw field value, so a database NULL arrives as DBNull
            ' rather than as text.
            repDataSet.tbl領収書(0)("保険外料金") = Rdr("領収書（その他）")
        End If
        Rdr.Close()

        ' A stored SIZE of 4 switches the receipt to A4 portrait; any other value keeps the paper
        ' settings saved in R領収書.rpt.
        Dim w_size As Double = 余白設定読込("領収書", "SIZE", 0)

        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()

        Dim rpt領収書 As New ReportDocument
        With rpt領収書
            .FileName = Report_Path & "\R領収書.rpt"       '作成するレポート
            .SetDataSource(repDataSet)
            .Refresh()
            If w_size = 4 Then
                rpt領収書.PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperA4
                rpt領収書.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
            End If
            .SetParameterValue("年号", w_have_保険外_年号)
            .SetParameterValue("年", w_have_保険外_年)
            .SetParameterValue("月", w_have_保険外_月)
            .SetParameterValue("日", w_have_保険外_日)
            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("印刷FLG", 0)
            ' The rounding label comes from Z_保険端数処理_月: 0 gives 切捨, 1 gives 切上, and any other
            ' value gives 四捨五入.
            .SetParameterValue("端数処理", IIf(Z_保険端数処理_月 = 0, "切捨", IIf(Z_保険端数処理_月 = 1, "切上", "四捨五入")))
        End With
        CRレポート名 = "領収書"
        Using stfrm As New Preview_Frm
            stfrm.CrystalReportViewer.ReportSource = rpt領収書
            stfrm.CrystalReportViewer.Zoom(2)
            stfrm.ShowDialog(Me)
            stfrm.Dispose()
        End Using
        rpt領収書.Dispose()
        rpt領収書 = Nothing

        ToolStripStatusLabel.Text = ""
    End Sub

    Private Sub rbtn_標準_CheckedChanged(ByVal Sender As Object, ByVal e As EventArgs) Handles rbtn_標準.CheckedChanged
        ' The three layout buttons are kept mutually exclusive by hand, so checking one clears the
        ' other two. Reading Sender.Checked on an Object is late-bound, which relies on Option
        ' Strict being off.
        If Sender.Checked = True Then
            Me.rbtn_データ.Checked = False
            Me.rbtn_施術.Checked = False
        End If

    End Sub
    Private Sub rbtn_施術_CheckedChanged(ByVal Sender As Object, ByVal e As EventArgs) Handles rbtn_施術.CheckedChanged
        If Sender.Checked = True Then
            ' A checked data-entry layout turns red and goes back to the default text colour when
            ' unchecked; 標準 gets no highlight. Clearing the other buttons fires their own
            ' handlers, which reset their colour.
            Sender.ForeColor = Color.Red
            rbtn_標準.Checked = False
            rbtn_データ.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If

    End Sub

    Private Sub rbtn_データ_CheckedChanged(ByVal Sender As Object, ByVal e As EventArgs) Handles rbtn_データ.CheckedChanged
        If Sender.Checked = True Then
            ' Same as the 施術 handler: red while checked, the default colour otherwise, and the
            ' other two buttons cleared.
            Sender.ForeColor = Color.Red
            rbtn_標準.Checked = False
            rbtn_施術.Checked = False
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub
End Class
