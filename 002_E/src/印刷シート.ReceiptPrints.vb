' Builds and previews the Crystal Reports documents behind this form's print buttons, and writes
' daily-ledger rows to the E_日計表 table. The receipt, input-sheet and receipt-form handlers each
' follow the same order: check the form, clear and refill tables in the shared repDataSet, load an
' .rpt file from Report_Path, bind repDataSet, set parameters, then show a modal Preview_Frm and
' dispose the report. The collection handler copies figures into the module-level N fields and
' calls 日計表データ作成 once per ledger row. That method reads those fields plus the form labels, so the
' fields must be set before each call.
Imports System.Globalization
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 印刷シート
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves three buttons, told apart by Sender.Name. Btn_領収書 covers the whole month,
    ''' Btn_領収書1日 covers the single day in 施術日, and Btn_領収書なし builds no data and prints with 印刷FLG
    ''' 1.
    ''' </summary>
    Private Sub Btn_領収書_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Btn_領収書.Click, Btn_領収書なし.Click, Btn_領収書1日.Click
        Dim w_領収年月日 As Date
        ' The receipt date is checked only when Chk_領収日なし is off. When it is on, the date fields
        ' are ignored and blank date parameters are passed further down.
        If Chk_領収日なし.Checked = False Then
            '領収年月日が0の場合は処理停止
            If Me.領収年.Text.Trim = "0" AndAlso Me.領収月.Text.Trim = "0" AndAlso Me.領収日.Text.Trim = "0" Then
                ' The input is rejected only when year, month and day are all "0". A mix such as
                ' 0/4/1 passes here and is left to the parse below.
                MessageBox.Show("[領収日]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Call Me.領収年号.Focus()
                Exit Sub
            End If
            '領収年月日が日付でない場合は処理停止
            If Date.TryParse(領収年号.Text & 領収年.Text.Trim & "年" & 領収月.Text.Trim & "月" & 領収日.Text.Trim & "日", CI_jaJP, DateTimeStyles.AssumeLocal, w_領収年月日) = False Then
                ' The date is rebuilt as era + year + "年" + month + "月" + day + "日" and parsed
                ' with CI_jaJP. For example, 令和, 6, 4, 1 gives "令和6年4月1日". w_領収年月日 serves only as
                ' the parse target here.
                MessageBox.Show("[領収日]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Call Me.領収年号.Focus()
                Exit Sub
            End If
        End If

        'その他が空の場合は,「0」に置き換え
        If String.IsNullOrEmpty(その他.Text.Trim) Then その他.Text = "0"

        '☆施術日未入力
        If Sender.name = "Btn_領収書1日" AndAlso String.IsNullOrEmpty(施術日.Text) Then
            ' A one-day receipt needs a day number in 施術日. The month-wide and no-data buttons skip
            ' this check.
            MessageBox.Show("[施術日]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Me.施術日.Focus()
            Exit Sub
        End If

        'レポート用データセットに患者データを転送
        repDataSet.tbl領収書.Clear()                                                                  'クリアー
        repDataSet.tbl領収書.Rows.Add(
        {lbl_患者ID.Text})
        repDataSet.tbl領収書明細書.Clear()                                                                  'クリアー
        repDataSet.tbl領収書明細書.Rows.Add(
            {lbl_患者ID.Text})
        repDataSet.tbl領収書施術日.Clear()                                                                  'クリアー
        repDataSet.tbl領収書施術日.Rows.Add(
           {lbl_患者ID.Text})

        ' IIf passes 0 when the receipt option is selected and 1 for the statement option.
        ' Btn_領収書なし matches neither branch, so it adds no month or day data.
        If Sender.Name.ToString = "Btn_領収書" Then                                                                                                    '全体
            Call 領収書_月間データ作成(IIf(Me.Opt_領収書.Checked = True, 0, 1))                                             '        作成
        ElseIf Sender.name = "Btn_領収書1日" Then                                                                                               '１日分（新規）
            '領収データが存在するか確認
            If repDataSet.tbl施術明細.Select("日=" & 施術日.Text).Length = 0 Then
                ' tbl施術明細 is filtered on column 日 equal to the typed day, e.g. "日=15". If no row
                ' matches, the run stops before any report is opened.
                MessageBox.Show("[施術日]に該当する領収書データはありません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Call Me.施術日.Focus()
                Exit Sub
            End If

            ' CInt turns the 施術日 text into the day number. The Select above only checks that some
            ' row has that 日 value.
            Call 領収書_１日データ作成(IIf(Me.Opt_領収書.Checked = True, 0, 1), CInt(施術日.Text))              'データ作成
        End If


        If Sender.name = "Btn_領収書" OrElse Sender.name = "Btn_領収書1日" Then
            repDataSet.tbl領収書(0)("保険外名称") = その他名称.Text.Trim                                                                        'その他名称
            ' Commas are removed before parsing, so "1,500" is stored as 1500. Text that still is
            ' not an integer throws here. An empty field was already turned into "0" above.
            repDataSet.tbl領収書(0)("保険外料金") = Integer.Parse(その他.Text.Replace(",", ""))                                                      'その他料金

        End If
        ' The reimbursement flag is copied for all three buttons, including the no-data one.
        repDataSet.tbl領収書(0)("償還払FLG") = Z_償還払FLG

        ' The SIZE setting is read once. Only a value of exactly 4 switches the receipt to A4
        ' portrait in the print options below.
        Dim w_余白幅 As Double = 余白設定読込("領収書", "SIZE", 0)
        ' The file name grows by suffix: R領収書, R領収書明細書, or R領収書明細書旧様式. The old-layout suffix is
        ' added only with the statement option.
        Dim w_レポート名 As String = "R領収書"
        If Me.Opt_明細書.Checked = True Then
            w_レポート名 &= "明細書"
            ' M月度 is compared as text. With M月度 in yyyy/MM/dd form, "2024/08/01" sorts before
            ' "2024/09/01" and picks the old layout, while "2024/10/01" does not.
            If M月度 <= "2024/09/01" Then
                w_レポート名 &= "旧様式"
            End If
        End If


        '▽レポート起動
        ToolStripStatusLabel.Text = "レポート初期化中..."
        ' DoEvents lets the status label repaint before report loading blocks the UI thread.
        Application.DoEvents()
        Dim crrep As New ReportDocument       'レポート変数宣言

        With crrep
            ' FileName must be set before SetDataSource. Parameters are set only after Refresh,
            ' since Refresh discards parameter values that were set earlier.
            .FileName = Report_Path & w_レポート名 & ".rpt"      'パス＋レポートファイル指定
            .SetDataSource(repDataSet)                                   'データソースセット
            .Refresh()                                                   'データソースの更新

            '領収書の場合の印刷範囲
            If Me.Opt_領収書.Checked = True AndAlso w_余白幅 = 4 Then
                .PrintOptions.PaperSize = PaperSize.PaperA4              'A4用紙
                .PrintOptions.PaperOrientation = PaperOrientation.Portrait                                  '縦
            End If

            ' The era is passed in both branches. Year, month and day become empty strings when no
            ' receipt date is wanted.
            If Chk_領収日なし.Checked = False Then
                .SetParameterValue("年号", 領収年号.Text)                                                           '年号
                .SetParameterValue("年", 領収年.Text.Trim)                                                           '
                .SetParameterValue("月", 領収月.Text.Trim)                                                           '
                .SetParameterValue("日", 領収日.Text.Trim)                                                           '

            Else
                .SetParameterValue("年号", 領収年号.Text)                                                           '年号
                .SetParameterValue("年", "")                                                           '
                .SetParameterValue("月", "")                                                           '
                .SetParameterValue("日", "")                                                           '
            End If
            .SetParameterValue("会社名", M会社名1 & M会社名2)    '

            ' 印刷FLG is 0 for the two buttons that built receipt data and 1 for Btn_領収書なし.
            If Sender.name = "Btn_領収書" OrElse Sender.name = "Btn_領収書1日" Then
                .SetParameterValue("印刷FLG", 0)
            Else
                .SetParameterValue("印刷FLG", 1)
            End If
            ' The rounding label comes from the per-day setting for a one-day receipt and from the
            ' monthly setting otherwise. 0 gives 切捨, 1 gives 切上, and any other value gives 四捨五入.
            If Sender.name = "Btn_領収書1日" Then
                .SetParameterValue("端数処理",
                                   IIf(Z_保険端数処理_日 = 0, "切捨",
                                            IIf(Z_保険端数処理_日 = 1, "切上", "四捨五入")))
            Else
                .SetParameterValue("端数処理",
                                   IIf(Z_保険端数処理_月 = 0, "切捨",
                                            IIf(Z_保険端数処理_月 = 1, "切上", "四捨五入")))
            End If
        End With

        'プレビュー画面へレポートを回す
        CRレポート名 = "領収書"
        ' CRレポート名 is set just before the preview opens. ShowDialog blocks until the preview
        ' closes, so crrep is disposed only after the user is done with it.
        Using frmPre As New Preview_Frm()                                               'プレビュー画面
            frmPre.CrystalReportViewer.ReportSource = crrep                                 'CrystalReportViewer にCRを渡す

            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            frmPre.CrystalReportViewer.Zoom(2)                                             'ページ全体に
            frmPre.ShowDialog(Me)                                                                         'プレビュー表示
            frmPre.Dispose()                                                                              '後処理（再使用はしないので）

        End Using
        crrep.Dispose()                                                                'レポートを閉じる
        ToolStripStatusLabel.Text = ""


    End Sub


    Private Sub Btn_データ入力_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_データ入力.Click
        ' M月度 is the current month. The sheet is printed for the following month, so "2024/05/01"
        ' gives a target of 2024/06/01.
        Dim w_当月 As DateTime = DateTime.Parse(M月度)                                  '今年度init()はこないのでここで初期化
        Dim w_対象月 As DateTime = w_当月.AddMonths(1)

        ToolStripStatusLabel.Text = "※※　カレンダー 設定中　※※"
        ' Both input-sheet tables are cleared so the reports see only this run's data. The 往療
        ' table gets no rows in this method.
        repDataSet.tblデータ入力用シート.Clear()                                                                  'クリアー
        repDataSet.tblデータ入力用シート往療.Clear()                                                                  'クリアー

        Dim w_データ入力シート As DataRow = repDataSet.tblデータ入力用シート.NewRow                                          'データ入力シート
        ' Column 0 holds the patient ID. Columns 1 onward form a calendar grid in which each
        ' column stands for a weekday slot, Sunday first.
        w_データ入力シート(0) = 患者シート.患者ID.Text                                                                                                 '患者ID
        ' Weekday with a Sunday start returns 1 to 7, which is the column for day 1. Each later
        ' day moves one column right. June 2024 starts on a Saturday, so sw is 7, day 1 goes to
        ' column 7 and day 30 to column 36.
        Dim sw As Integer = Weekday(w_対象月, FirstDayOfWeek.Sunday)                                  '対象月の１日が何曜日から判定
        ' The loop runs once per day of the target month. A 31-day month starting on Saturday
        ' reaches column 37, so the table needs at least 38 columns.
        For i As Integer = 1 To DateTime.DaysInMonth(DateTime.Parse(w_対象月).Year, DateTime.Parse(w_対象月).Month)      '月の日数まで1日ずつ
            w_データ入力シート(sw) = i                                                                                                                '
            sw += 1                                                                                                                                               '開始日の翌日

        Next

        '□レポートデータセットに追加
        repDataSet.tblデータ入力用シート.Rows.Add(w_データ入力シート)
        '------------------------------------------------------------------------------------------------------
        '表面
        '------------------------------------------------------------------------------------------------------

        ToolStripStatusLabel.Text = "データ入力用シート（表面）レポート初期化中..."
        Application.DoEvents()
        Dim crrep As New ReportDocument       'レポート変数宣言
        With crrep
            .FileName = Report_Path & "Rデータ入力用シート.rpt"      'パス＋レポートファイル指定
            .SetDataSource(repDataSet)                                   'データソースセット
            .Refresh()                                                   'データソースの更新
            ' The era and year parameters are formatted with CI_jaJP. TrimStart drops leading
            ' zeros, so a year formatted as "06" is passed as "6".
            .SetParameterValue("月度（年号）", w_対象月.ToString("gg", CI_jaJP))                                  '当月（年号）
            .SetParameterValue("月度（年）", w_対象月.ToString("yy", CI_jaJP).TrimStart("0"))                                  '当月（年）
            .SetParameterValue("月度（月）", w_対象月.Month)                                  '当月（月）
        End With

        'プレビュー画面へレポートを回す
        CRレポート名 = "データ入力用シート"

        Using frmPre As New Preview_Frm()                                               'プレビュー画面
            frmPre.CrystalReportViewer.ReportSource = crrep                                 'CrystalReportViewer にCRを渡す

            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            frmPre.CrystalReportViewer.Zoom(2)                                             'ページ全体に
            frmPre.ShowDialog(Me)                                                                         'プレビュー表示
            frmPre.Dispose()                                                                              '後処理（再使用はしないので）
        End Using
        crrep.Dispose()                                                                'レポートを閉じる


        '-------------------------------------------------------------------------------------------
        '　裏面
        '-------------------------------------------------------------------------------------------

        ToolStripStatusLabel.Text = "データ入力用シート（裏面）レポート初期化中..."
        Application.DoEvents()
        ' The back side is a second report over the same repDataSet and the same month parameters.
        ' It opens only after the front preview has been closed.
        Dim crrep2 As New ReportDocument       'レポート変数宣言
        With crrep2
            .FileName = Report_Path & "Rデータ入力用シート裏面.rpt"      'パス＋レポートファイル指定
            .SetDataSource(repDataSet)                                   'データソースセット
            .Refresh()                                                   'データソースの更新
            .SetParameterValue("月度（年号）", w_対象月.ToString("gg", CI_jaJP))                                  '当月（年号）
            .SetParameterValue("月度（年）", w_対象月.ToString("yy", CI_jaJP).TrimStart("0"))                                  '当月（年）
            .SetParameterValue("月度（月）", w_対象月.Month)                                  '当月（月）
        End With

        'プレビュー画面へレポートを回す
        CRレポート名 = "データ入力用シート（裏面）"
        Using frmPre2 As New Preview_Frm()                                               'プレビュー画面
            frmPre2.CrystalReportViewer.ReportSource = crrep2                                 'CrystalReportViewer にCRを渡す
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            frmPre2.CrystalReportViewer.Zoom(2)                                             'ページ全体に
            frmPre2.ShowDialog(Me)                                                                         'プレビュー表示
            frmPre2.Dispose()                                                                              '後処理（再使用はしないので）
        End Using
        crrep2.Dispose()                                                                'レポートを閉じる
        ToolStripStatusLabel.Text = ""
    End Sub


    Private Sub Btn_様式用紙_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_様式用紙.Click
        Dim w_余白幅 As Double
        Dim w_上余白 As Double = 0  '余白
        Dim w_左余白 As Double = 0
        Dim w_下余白 As Double = 0
        Dim w_右余白 As Double = 0

        ' The receipt-form report name starts as Rレセプト. Each of the two conditions below can add
        ' the 旧様式 suffix on its own.
        Dim w_レポート名 As String = "Rレセプト"

        'セット反映のため新規/旧様式にかかわらず 2022.2.21
        If 余白設定読込("レセプト様式", "TYPE", 0) = 0 Then w_レポート名 &= "旧様式"

        If M月度 <= "2024/09/01" Then w_レポート名 &= "旧様式"


        ''フォーム上の法施術所名印字有無プティを反映
        If Me.Chk_申請者名印字FLG.Enabled Then
            If Me.Chk_申請者名印字FLG.Checked Then
                repDataSet.tblレセプト患者.Rows(0)("委任欄氏名FLG") = 1
            Else
                repDataSet.tblレセプト患者.Rows(0)("委任欄氏名FLG") = 0
            End If
        End If

        '余白設定関数呼び出し
        w_余白幅 = 0
        w_上余白 = 0
        w_左余白 = 0
        w_下余白 = 0
        w_右余白 = 0

        '【上】
        w_余白幅 = 余白設定読込("レセプト", "TOPMARGIN", 0)
        ' A return of -1 from 余白設定読込 means the INI read failed. The handler then stops before any
        ' report is created, and the same check repeats for each of the four margins.
        If w_余白幅 = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        w_上余白 = w_余白幅

        '【左】
        w_余白幅 = 余白設定読込("レセプト", "LEFTMARGIN", 0)
        If w_余白幅 = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        w_左余白 = w_余白幅

        '【下】
        w_余白幅 = 余白設定読込("レセプト", "BOTTOMMARGIN", 0)
        If w_余白幅 = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        w_下余白 = w_余白幅

        '【右】
        w_余白幅 = 余白設定読込("レセプト", "RIGHTMARGIN", 0)
        If w_余白幅 = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        w_右余白 = w_余白幅

        'レポート起動
        ToolStripStatusLabel.Text = "レセプト／レポート初期化中..."
        Application.DoEvents()
        Dim crrep As New ReportDocument       'レポート変数宣言
        crrep.FileName = Report_Path & w_レポート名 & ".rpt"      'パス＋レポートファイル指定
        crrep.SetDataSource(repDataSet)                                   'データソースセット

        With crrep
            .Refresh()                                                   'データソースの更新
            ' PageMargins is read out, changed, and handed back through ApplyPageMargins. Changing
            ' the fields alone does not alter the report.
            Dim t_MrgnCnfg As PageMargins = .PrintOptions.PageMargins 'PageMarginのプロパティに一旦入れ込む
            ' Each margin value is multiplied by 10 and then by 56.6929, the number of twips per
            ' millimetre (1440 / 25.4). The value is treated as centimetres, so 1.5 becomes 15 mm
            ' and then 850 twips after CInt.
            t_MrgnCnfg.topMargin = CInt(w_上余白 * 10 * 56.6929) '上
            t_MrgnCnfg.leftMargin = CInt(w_左余白 * 10 * 56.6929) '左
            t_MrgnCnfg.bottomMargin = CInt(w_下余白 * 10 * 56.6929) '下
            t_MrgnCnfg.rightMargin = CInt(w_右余白 * 10 * 56.6929) '右
            .PrintOptions.ApplyPageMargins(t_MrgnCnfg) 'マージンをセット

            .SetParameterValue("印刷様式FLG", 0)                                                           'レセプト様式FLG
            ' The three-argument overload sets a parameter of the same name inside the named
            ' subreport. The main report and the 摘要, マッサージ, 鍼灸 and 施術日 subreports each get their
            ' own value.
            .SetParameterValue("印刷様式FLG", 0, "摘要")                                                           'レセプト様式FLG
            .SetParameterValue("施術印字FLG", 1)                                                           'レセプト施術印字FLG
            .SetParameterValue("施術印字FLG", 1, "マッサージ")                                                           'レセプト施術印字FLG
            .SetParameterValue("施術印字FLG", 1, "鍼灸")                                                           'レセプト施術印字FLG
            .SetParameterValue("施術印字FLG", 1, "施術日")                                                           'レセプト施術印字FLG
        End With

        'プレビュー画面へレポートを回す
        CRレポート名 = "療養費支給申請書（レセプト）"
        Using frmPre As New Preview_Frm()                                               'プレビュー画面
            frmPre.CrystalReportViewer.ReportSource = crrep    'CrystalReportViewer にCRを渡す
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            ' The receipt form opens at 100% zoom. The other previews here open with the whole
            ' page in view.
            frmPre.CrystalReportViewer.Zoom(100)                                             '100%表示
            frmPre.ShowDialog(Me)                                                                         'プレビュー表示
            frmPre.Dispose()                                                                              '後処理（再使用はしないので）
        End Using
        crrep.Dispose()                                                                'レポートを閉じる
        ToolStripStatusLabel.Text = ""
    End Sub


    ''' <summary>
    ''' Both collection buttons share this handler. Unlike the receipt handler, the receipt date is
    ''' always required here, because its day becomes the 日付 key of each ledger row.
    ''' </summary>
    Private Sub Btn_月間徴収_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles Btn_月間徴収.Click, Btn_1日徴収.Click

        '領収年月日が0の場合は処理停止
        If Me.領収年.Text.Trim = "0" AndAlso Me.領収月.Text.Trim = "0" AndAlso Me.領収日.Text.Trim = "0" Then
            MessageBox.Show("[領収日]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Me.領収年号.Focus()
            Exit Sub
        End If
        '領収年月日が日付でない場合は処理停止
        Dim w_領収年月日 As Date
        ' The date string is kept in a variable because the confirmation prompt below shows it as
        ' the collection date.
        Dim w_yyyymmdd As String = 領収年号.Text & 領収年.Text.Trim & "年" & 領収月.Text.Trim & "月" & 領収日.Text.Trim & "日"
        If Date.TryParse(w_yyyymmdd, CI_jaJP, DateTimeStyles.AssumeLocal, w_領収年月日) = False Then
            MessageBox.Show("[領収日]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Me.領収年号.Focus()
            Exit Sub
        End If

        'その他が空の場合は,「0」に置き換え
        If String.IsNullOrEmpty(その他.Text.Trim) Then その他.Text = "0"

        '☆施術日未入力
        If Sender.name = "Btn_1日徴収" AndAlso String.IsNullOrEmpty(施術日.Text) Then
            MessageBox.Show("[施術日]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Me.施術日.Focus()
            Exit Sub
        End If

        '□日計表データ作成確認
        If MessageBox.Show(IIf(Sender.name = "Btn_1日徴収", "【" & Me.施術日.Text & "日】", "【月間】") & vbCrLf &
                            "日計表データを作成しますが、よろしいですか？" & vbCrLf & vbCrLf &
                            "徴収日：" & w_yyyymmdd,
                            "日計表データ",
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        '保険外金額やdatagridviewの取得、計算
        N保険種別 = ""
        N保険種別名 = ""
        N給付割合 = Z_負担割合
        N保険 = 0
        N保険外 = 0
        N合計金額 = 0
        N備考 = ""

        ' The insurance label on the form maps to a code and short name. Any label not listed
        ' becomes code 9 with name "－".
        Select Case lbl_保険種別.Text
            Case "後期高齢者"
                N保険種別 = 1
                N保険種別名 = "後期"
            Case "国民健保"
                N保険種別 = 2
                N保険種別名 = "国保"
            Case "退職者"
                N保険種別 = 3
                N保険種別名 = "退職"
            Case "健康保険（協）"
                N保険種別 = 4
                N保険種別名 = "協会"
            Case "健康保険（組）"
                N保険種別 = 5
                N保険種別名 = "組合"
            Case "共済組合"
                N保険種別 = 6
                N保険種別名 = "共済"
            Case Else
                N保険種別 = 9
                N保険種別名 = "－"
        End Select

        With 患者シート
            'マッサージor施術内容
            If .Opt_マッサージ.Checked Then
                ' The remark is ﾏｯｻｰｼﾞ, or else 鍼, 灸 or 鍼灸 depending on the treatment text. It
                ' stays empty when neither character appears.
                N備考 = "ﾏｯｻｰｼﾞ"
            Else
                If .鍼灸施術内容.Text.Contains("鍼") Then N備考 = "鍼"
                If .鍼灸施術内容.Text.Contains("灸") Then N備考 += "灸"
            End If
            'まる福
            If .まる福.SelectedIndex > 0 Then N備考 += "(" & .まる福.Text.Substring(0, 1) & ")"
        End With

        'その他料金
        If Integer.TryParse(その他.Text.Replace(",", ""), N保険外) AndAlso String.IsNullOrEmpty(その他名称.Text.Trim) = False Then
            N備考 += "、" & その他名称.Text.Trim                                                                        'その他名称
        End If

        ' The monthly path writes one row from the month totals. When 償還払FLG is 1 it writes a
        ' second row for the reimbursed part.
        If Sender.Name.ToString = "Btn_月間徴収" Then                                                                                                    '全体
            '月間徴収・・・３パターン　・全体　・保険種別別　'償還のみ
            '全体
            N保険 = Z_一部負担金
            N合計金額 = Z_自己負担金 + N保険外


            'データ作成
            Call 日計表データ作成()

            If Z_償還払FLG = 1 Then
                ' The second row carries the complementary ratio and the rest of the total fee.
                ' With ratio 1, total 10000 and co-payment 1000, it records ratio 9 with 9000 as
                ' both insurance and total amount.
                N給付割合 = 10 - Z_負担割合
                N保険 = Z_施術総金額 - Z_一部負担金
                N合計金額 = N保険
                N保険外 = 0
                N備考 = "償還払い"
                Call 日計表データ作成()
            End If

        Else
            '1日 ・保険種別別

            Using w_施術明細 As New DataView(repDataSet.tbl施術明細)
                ' The one-day path writes one ledger row per treatment-detail row whose 日 matches
                ' 施術日. The other-fee amount is added to every such row.
                With w_施術明細
                    Dim s_一部負担金 As Decimal = 0
                    .RowFilter = "日=" & Me.施術日.Text
                    '該当データなし
                    If .Count = 0 Then
                        MessageBox.Show("[施術日]に該当する領収データはありません。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Call Me.施術日.Focus()
                        Exit Sub
                    End If
                    ' The fee and remark are saved once because the reimbursement branch
                    ' overwrites N保険外 and N備考. Each loop pass restores them before building its
                    ' rows.
                    Dim s_保険外 As Integer = N保険外
                    Dim s_備考 As String = N備考
                    For Each p As DataRowView In w_施術明細
                        s_一部負担金 = 0
                        N給付割合 = Z_負担割合
                        N保険外 = s_保険外
                        N備考 = s_備考

                        Dim s_施術総額 As Decimal = p("合計金額")
                        Dim s_領収金額 As Decimal = p("領収金額")
                        Dim s_まる福負担金額 As Decimal = p("まる福負担額")

                        'まる福負担しない
                        If Z_まる福種別 = 0 Then
                            ' When Z_まる福種別 is 0 the whole received amount counts as the
                            ' co-payment. Otherwise the まる福 share is subtracted: 1000 received
                            ' with 400 まる福 gives 600, plus the other fee.
                            s_一部負担金 = s_領収金額
                        Else
                            s_一部負担金 = s_領収金額 - s_まる福負担金額
                        End If

                        N保険 = s_領収金額
                        N合計金額 = s_一部負担金 + N保険外
                        Call 日計表データ作成()


                        If Z_償還払FLG = 1 Then
                            N給付割合 = 10 - Z_負担割合
                            N保険 = s_施術総額 - s_領収金額
                            N合計金額 = N保険
                            N保険外 = 0
                            N備考 = "償還払い"
                            Call 日計表データ作成()
                        End If
                    Next
                End With
            End Using

        End If
        ' The button is disabled after a successful run so the same rows are not inserted twice.
        ' Typing in 施術日 re-enables Btn_1日徴収.
        Sender.Enabled = False
    End Sub
    ''' <summary>
    ''' Inserts one E_日計表 row from the N fields and the form's patient labels. IndexNo numbers the
    ''' rows within each 機関ID and day.
    ''' </summary>
    Private Sub 日計表データ作成()
        Dim i_index As Integer = 0        '最終No

        '最終Noの取得
        Dim i_日付 As Integer = Integer.Parse(Me.領収日.Text.Trim)

        ' 日付 is only the day number taken from 領収日, so "15" is stored as 15. The new IndexNo is
        ' the current maximum for that institution and day, plus one.
        Cmd.CommandText = "SELECT MAX(IndexNo) AS 最終No FROM [E_日計表] WHERE (機関ID=" & M機関ID & ") AND (日付=@日付)"
        Cmd.Parameters.Clear()                                                                            'パラメータを初期化
        Cmd.Parameters.Add("@日付", OleDb.OleDbType.Integer).Value = i_日付
        ' On an empty match ExecuteScalar returns DBNull, which converts to an empty string.
        ' TryParse then fails and leaves 0, so the first row gets IndexNo 1.
        Integer.TryParse(Convert.ToString(Cmd.ExecuteScalar()), i_index)

        ' VALUES is positional, so the column order must match the table layout. The insert time
        ' comes from Date.Now converted to text.
        Cmd.CommandText = "INSERT INTO [E_日計表] VALUES(" & M機関ID & ",@日付," & i_index + 1 & ",@患者ID,@患者名," & N保険種別 & ",'" & N保険種別名 & "'," & N給付割合 & "," & N保険 & "," & N保険外 & "," & N合計金額 & ",@備考,'" & Date.Now & "')"
        Cmd.Parameters.Clear()                                                                            'パラメータを初期化
        ' OleDb binds parameters by position rather than by name. They are therefore added in the
        ' order they appear in the SQL: 日付, 患者ID, 患者名, 備考.
        Cmd.Parameters.Add("@日付", OleDb.OleDbType.Integer).Value = i_日付
        Cmd.Parameters.Add("@患者ID", OleDb.OleDbType.VarChar).Value = lbl_患者ID.Text
        Cmd.Parameters.Add("@患者名", OleDb.OleDbType.VarChar).Value = lbl_患者名.Text
        Cmd.Parameters.Add("@備考", OleDb.OleDbType.VarChar).Value = N備考
        Cmd.ExecuteNonQuery()

    End Sub

    Private Sub 施術日_TextChanged(sender As Object, e As EventArgs) Handles 施術日.TextChanged
        ' A changed day allows a new one-day collection run after a previous run disabled the
        ' button.
        Btn_1日徴収.Enabled = True
    End Sub

    Private Sub Opt_領収書_CheckedChanged(sender As Object, e As EventArgs) Handles Opt_領収書.CheckedChanged, Opt_明細書.CheckedChanged
        ' Both option buttons share this handler, so the selected option is shown in blue and the
        ' other reverts to the normal text colour.
        If Opt_領収書.Checked Then
            Opt_領収書.ForeColor = Color.MediumBlue
            Opt_明細書.ForeColor = SystemColors.ControlText
        Else
            Opt_明細書.ForeColor = Color.MediumBlue
            Opt_領収書.ForeColor = SystemColors.ControlText
        End If
    End Sub


End Class
