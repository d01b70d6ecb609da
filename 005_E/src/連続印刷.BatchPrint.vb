' Builds report data for the practice's patients into the shared Module_Calculate.repDataSet and
' hands Crystal Reports documents to 印刷処理, which either previews them or prints them after a
' confirmation. Margins pass through the form fields w上余白 to w右余白: 余白設定 fills them, 印刷処理 or
' Btn_様式用紙連続_Click applies them, and 印刷処理 zeroes top and left afterwards. A scrollbar walks the
' patients of Q_連続印刷（個別印刷） in ﾌﾘｶﾞﾅ, 患者ID order. Search, ID entry and scrolling all end in
' HScrollBar_ValueChanged, which only enables buttons; txt_患者ID_TextChanged disables them first.
' Module_ALL.Cmd and Rdr are shared, so each reader is closed before another command runs.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class 連続印刷
    Inherits System.Windows.Forms.Form

    Private Sub 連続印刷レセプト_印刷(Rレセプト名 As String, Rプレビュー名 As String, R処理 As String)
        余白設定("レセプト")
        ' Each condition appends the suffix on its own. The M月度 test is an ordinal string
        ' comparison, which orders months correctly only while M月度 keeps the same zero-padded
        ' year/month/day text as the literal.
        If wレセプト様式 = 0 Then
            Rレセプト名 &= "旧様式"
        End If
        If Module_ALL.M月度 <= "2024/09/01" Then
            Rレセプト名 &= "旧様式"
        End If
        Dim rpt As New ReportDocument()
        ' The radio buttons pick the layout file: standard uses the plain name, データ prefixes "d",
        ' and the third choice prefixes "d" and adds 施術. For example, Rレセプト with one old-form
        ' suffix under データ becomes Report_Path & "dRレセプト旧様式.rpt", so Report_Path must already end
        ' with a separator.
        If rbtn_標準.Checked Then
            rpt.FileName = Module_ALL.Report_Path & Rレセプト名 & ".rpt"
        ElseIf rbtn_データ.Checked Then
            rpt.FileName = Module_ALL.Report_Path & "d" & Rレセプト名 & ".rpt"
        Else
            rpt.FileName = Module_ALL.Report_Path & "d" & Rレセプト名 & "施術.rpt"
        End If
        印刷処理(rpt, R処理, Rプレビュー名)
    End Sub

    ''' <summary>
    ''' Every row's 印刷FLG is cleared first, so marks from an earlier pass of the batch loop don't
    ''' survive. Then only rows whose 保険種別ｺｰﾄﾞ equals 保険種別CD get 1, which leaves exactly one
    ''' insurance type marked at a time.
    ''' </summary>
    Private Sub 連続印刷レセプト_印刷FLG更新(保険種別CD As Integer)
        For Each row As DataRow In Module_Calculate.repDataSet.tblレセプト患者.Rows
            row("印刷FLG") = 0
        Next
        Dim rows As DataRow() = Module_Calculate.repDataSet.tblレセプト患者.Select("保険種別ｺｰﾄﾞ=" & CStr(保険種別CD))
        For i As Integer = 0 To rows.Length - 1
            rows(i)("印刷FLG") = 1
        Next
    End Sub

    ''' <summary>The four margins of the 余白設定.INI section 用紙 (-1 where one is missing).</summary>
    Private Sub 余白設定(ByVal 用紙 As String)
        ' These four fields are read by 印刷処理 and Btn_様式用紙連続_Click, so this must run before the
        ' report that should use them.
        w上余白 = 余白設定読込(用紙, "TOPMARGIN")
        w左余白 = 余白設定読込(用紙, "LEFTMARGIN")
        w下余白 = 余白設定読込(用紙, "BOTTOMMARGIN")
        w右余白 = 余白設定読込(用紙, "RIGHTMARGIN")
    End Sub

    ''' <summary>
    ''' The batch: every patient of this practitioner with 連続発行FLG=1 built into repDataSet, then
    ''' each ticked item in tab order previewed or printed, until a Cancel sets 連続印刷中断FLG.
    ''' </summary>
    Private Sub Btn_プレビュー_Click(sender As Object, e As EventArgs) Handles Btn_プレビュー.Click, Btn_印刷.Click
        Dim w印刷物() As CheckBox = 印刷物Chk()
        ' Exits before repDataSet is cleared, so the previous batch's data stays in place when
        ' nothing is ticked.
        If Not w印刷物.Any(Function(c) c.Checked) Then
            MessageBox.Show("[印刷物]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        連続印刷中断FLG = 0

        ' All data is built once, before any report: repDataSet is cleared, then レセプト印刷データ作成
        ' appends each queried patient. Every report in the loop below reads this same dataset.
        Module_Calculate.repDataSet.Clear()
        ToolStripStatusLabel.Text = "連続印刷データ作成中..."
        Application.DoEvents()
        Dim table As New DataTable()
        Using adapter As New OleDbDataAdapter("SELECT 患者ID FROM [Q_連続印刷（その他）]", Module_ALL.Cnn)
            adapter.Fill(table)
        End Using
        For Each row As DataRow In table.Rows
            Module_連続印刷共通.レセプト印刷データ作成(row("患者ID").ToString())
        Next

        ' The clicked button's Name is read late-bound; 印刷処理 prints only when it is "Btn_印刷" and
        ' shows a preview for anything else.
        Dim R処理 As String = sender.Name
        For Each wChk As CheckBox In w印刷物
            ' The abort flag is tested before each item, so a Cancel in 印刷処理 skips every remaining
            ' ticked item.
            If 連続印刷中断FLG = 1 Then Exit For
            If Not wChk.Checked Then Continue For
            ' A fresh document is made for each item because 印刷処理 disposes the one it is given.
            Dim rpt As New ReportDocument()
            Select Case wChk.Name
                Case "Chk_施術録表"
                    余白設定("施術録(表面)")
                    rpt.FileName = Module_ALL.Report_Path & "R施術録表面.rpt"
                    印刷処理(rpt, R処理, "施術録(表面)")
                Case "Chk_施術録裏"
                    余白設定("施術録(裏面)")
                    rpt.FileName = Module_ALL.Report_Path & "R施術録裏面.rpt"
                    印刷処理(rpt, R処理, "施術録(裏面)")
                Case "Chk_施術報告書"
                    Module_連続印刷共通.施術報告書データ作成("")
                    rpt.FileName = Module_ALL.Report_Path & "R施術報告書.rpt"
                    印刷処理(rpt, R処理, "施術報告書")
                Case "Chk_往療内訳表"
                    ' 往療内訳表データ作成 is called once per row index of tblレセプト患者, which already holds
                    ' the whole batch built above.
                    For n As Integer = 0 To Module_Calculate.repDataSet.tblレセプト患者.Rows.Count - 1
                        Module_Calculate.往療内訳表データ作成(n)
                    Next
                    rpt.FileName = Module_ALL.Report_Path & "R往療内訳表.rpt"
                    印刷処理(rpt, R処理, "往療内訳表")
                Case "Chk_状態記入書"
                    Module_連続印刷共通.状態記入書データ作成("")
                    rpt.FileName = Module_ALL.Report_Path & "R状態記入書.rpt"
                    印刷処理(rpt, R処理, "状態記入書")
                ' Any box not named above is treated as a receipt box. Its position in
                ' レセプト保険種別Chk() indexes レセプト保険種別CD, so both arrays must list the boxes in the same
                ' order and every such box must appear there. The title 療養費支給申請書（box text） is what
                ' 印刷処理 recognises by its first three characters.
                Case Else
                    連続印刷レセプト_印刷FLG更新(レセプト保険種別CD(Array.IndexOf(レセプト保険種別Chk(), wChk)))
                    連続印刷レセプト_印刷("Rレセプト", "療養費支給申請書（" & wChk.Text & "）", R処理)
            End Select
        Next
        ToolStripStatusLabel.Text = ""
    End Sub

    ''' <summary>
    ''' 連続印刷 設定: a patient chosen in M患者Dialog is put into the batch or taken out of it
    ''' (E_患者シート.連続発行FLG, the patient sheet's 連続印刷 ON/OFF), and the counts are made again.
    ''' </summary>
    Private Sub Btn_連続発行FLG_Click(sender As Object, e As EventArgs) Handles Btn_連続発行FLG.Click
        ' Cleared before the dialog, so a dialog closed without a choice leaves it empty and the
        ' handler exits at the check below.
        Module_ALL.検索結果CD = ""
        F患者Dialog.ShowDialog()
        Application.DoEvents()
        If String.IsNullOrEmpty(Module_ALL.検索結果CD.Trim()) Then Exit Sub
        Dim wCmd As OleDbCommand = Module_ALL.Cnn.CreateCommand()
        wCmd.CommandText = "SELECT 患者名, 連続発行FLG FROM [E_患者シート] WHERE 患者ID=?"
        wCmd.Parameters.AddWithValue("@患者ID", Module_ALL.検索結果CD)
        Module_ALL.Rdr = wCmd.ExecuteReader()
        Module_ALL.Rdr.Read()
        Dim w患者名 As String = Module_ALL.Rdr("患者名").ToString()
        Dim w現在 As String = IIf(Module_ALL.Rdr("連続発行FLG") = 1, "ON", "OFF")
        ' The reader is closed before the same command is reused for the UPDATE.
        Module_ALL.Rdr.Close()
        Dim wFLG As Integer
        ' Yes stores 1 and No stores 0, which removes the patient. Cancel or closing the box
        ' leaves the stored flag unchanged.
        Select Case MessageBox.Show(w患者名 & " 様を連続印刷しますか？（現在 連続印刷 " & w現在 & "）" & vbCrLf & vbCrLf & "※いいえを選択すると、連続印刷から外します。", "連続印刷 設定", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case DialogResult.Yes
                wFLG = 1
            Case DialogResult.No
                wFLG = 0
            Case Else
                Exit Sub
        End Select
        wCmd.CommandText = "UPDATE [E_患者シート] SET 連続発行FLG=? WHERE 患者ID=?"
        ' OleDb binds ? placeholders by position, so the old parameter is cleared and the flag is
        ' added before the ID to match SET, then WHERE.
        wCmd.Parameters.Clear()
        wCmd.Parameters.AddWithValue("@連続発行FLG", wFLG)
        wCmd.Parameters.AddWithValue("@患者ID", Module_ALL.検索結果CD)
        wCmd.ExecuteNonQuery()
        印刷枚数()
    End Sub

    ''' <summary>
    ''' This is the shared end of every batch report: it binds repDataSet, applies margins, and sets
    ''' the parameters each layout expects, chosen by Rレポート名. It then prints after a confirmation or
    ''' shows a modal preview, and disposes the document in both cases.
    ''' </summary>
    Private Sub 印刷処理(RepDocument As ReportDocument, R処理 As String, Rレポート名 As String)
        ToolStripStatusLabel.Text = Rレポート名 & "／レポート初期化中..."
        Application.DoEvents()
        With RepDocument
            .SetDataSource(Module_Calculate.repDataSet)
            .Refresh()
            ' Margins are applied only when top or left is positive; otherwise the layout's own
            ' margins stay. Each value is multiplied by 10 × 56.6929 and rounded, so 1.5 gives
            ' CInt(850.39) = 850.
            If w上余白 > 0 OrElse w左余白 > 0 Then
                Dim margins As PageMargins = .PrintOptions.PageMargins
                margins.topMargin = CInt(w上余白 * 10 * 56.6929)
                margins.leftMargin = CInt(w左余白 * 10 * 56.6929)
                margins.bottomMargin = CInt(w下余白 * 10 * 56.6929)
                margins.rightMargin = CInt(w右余白 * 10 * 56.6929)
                .PrintOptions.ApplyPageMargins(margins)
            End If
            If Rレポート名 = "往療内訳表" Then
                ' The era and year are formatted through CI_jaJP with "gg" and "yy", and the
                ' year's leading zero is trimmed, so "06" prints as "6". The month is passed as a
                ' number.
                .SetParameterValue("月度（年号）", Date.Parse(Module_ALL.M月度).ToString("gg", Module_ALL.CI_jaJP))
                .SetParameterValue("月度（年）", Date.Parse(Module_ALL.M月度).ToString("yy", Module_ALL.CI_jaJP).TrimStart(New Char() {"0"c}))
                .SetParameterValue("月度（月）", Date.Parse(Module_ALL.M月度).Month)
            End If
            ' Rレポート名 must have at least three characters or Substring throws; every name passed in
            ' does. Flags are set to 0 on the main report and on the named subreports, while
            ' Btn_様式用紙連続_Click passes 1 for 施術印字FLG.
            If Rレポート名.Substring(0, 3) = "療養費" Then
                .SetParameterValue("印刷様式FLG", 0)
                .SetParameterValue("印刷様式FLG", 0, "摘要")
                .SetParameterValue("施術印字FLG", 0)
                .SetParameterValue("施術印字FLG", 0, "マッサージ")
                .SetParameterValue("施術印字FLG", 0, "鍼灸")
                .SetParameterValue("施術印字FLG", 0, "施術日")
            End If
            If Rレポート名 = "施術録(表面)" Then
                .SetParameterValue("会社名", Module_ALL.M会社名1 & Module_ALL.M会社名2)
            End If
            If Rレポート名 = "施術報告書" Then
                .SetParameterValue("医師名FLG", 0)
            End If
            If R処理 = "Btn_印刷" Then
                ' The page count of the formatted report tells the user how much paper to load.
                ' Yes prints, No skips only this report, and Cancel also sets 連続印刷中断FLG so the
                ' batch loop stops.
                Dim result As DialogResult = MessageBox.Show(Rレポート名 & "の印刷を開始します。" & vbCrLf & "用紙を [" & CStr(.FormatEngine.GetLastPageNumber(New ReportPageRequestContext())) & "枚] 準備して下さい。" & vbCrLf & vbCrLf & "※いいえを選択すると、連続印刷を中止します。" & vbCrLf & "　キャンセルを選択すると、連続印刷を全中止します", "連続印刷", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Asterisk)
                If result = DialogResult.Cancel Then
                    連続印刷中断FLG = 1
                    ToolStripStatusLabel.Text = ""
                ElseIf result = DialogResult.No Then
                    ToolStripStatusLabel.Text = ""
                Else
                    ' A new PrintDocument's settings name the system default printer. Its default
                    ' paper source is cast by raw kind into the Crystal enum.
                    Dim printDoc As New System.Drawing.Printing.PrintDocument()
                    .PrintOptions.PrinterName = printDoc.PrinterSettings.PrinterName
                    .PrintOptions.PaperSource = CType(printDoc.PrinterSettings.DefaultPageSettings.PaperSource.RawKind, CrystalDecisions.Shared.PaperSource)
                    ToolStripStatusLabel.Text = Rレポート名 & "／印刷中..."
                    Application.DoEvents()
                    ' Prints one uncollated copy; start and end page 0 print every page.
                    .PrintToPrinter(1, False, 0, 0)
                End If
            Else
                ' The report name is stored in Module_ALL before the preview form is created.
                Module_ALL.CRレポート名 = Rレポート名
                Using frm As New Preview_Frm()
                    frm.CrystalReportViewer.ReportSource = RepDocument
                    ToolStripStatusLabel.Text = Rレポート名 & " プレビュー起動中..."
                    Application.DoEvents()
                    frm.CrystalReportViewer.Zoom(100)
                    frm.ShowDialog(Me)
                    frm.Dispose()
                End Using
            End If
            .Dispose()
        End With
        ' Only top and left are reset. Because they gate margin use, the next call that skips 余白設定
        ' (施術報告書, 往療内訳表, 状態記入書) keeps the layout's own margins.
        w上余白 = 0
        w左余白 = 0
    End Sub

    Private Sub Btn_発行一覧表_Click(sender As Object, e As EventArgs) Handles Btn_発行一覧表.Click
        Dim ds As New DataSet_連続印刷()
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()
        Module_ALL.Cmd.CommandText = "SELECT * FROM [Q_連続印刷（発行一覧表）]"
        Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
        ' The shared reader is closed on this early exit too, or the next command on
        ' Module_ALL.Cmd could not run.
        If Not Module_ALL.Rdr.HasRows Then
            MessageBox.Show("該当するデータはありません", "発行一覧表", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ToolStripStatusLabel.Text = ""
            Module_ALL.Rdr.Close()
            Exit Sub
        End If
        Do While Module_ALL.Rdr.Read()
            Dim 保険者番号 As Integer
            ' A number that fails to parse becomes 0. It is padded to eight digits and characters
            ' 3–4 are taken: 138057 → "00138057" → "13", and 0 gives "00".
            Integer.TryParse(Module_ALL.Rdr("保険者番号").ToString(), 保険者番号)
            Dim 都道府県番号 As String = Mid(String.Format("{0:D8}", 保険者番号), 3, 2)
            ' The values must follow tbl発行一覧表's column order; 施術種別 and 施術日数 go in as raw values,
            ' the rest as text.
            ds.tbl発行一覧表.Rows.Add(New Object() {Module_ALL.Rdr("患者ID").ToString(), Module_ALL.Rdr("患者名").ToString(), Module_ALL.Rdr("ﾌﾘｶﾞﾅ").ToString(), Module_ALL.Rdr("施術種別"), Module_ALL.Rdr("法定FLG").ToString(), 都道府県番号, Module_ALL.Rdr("保険種別ｺｰﾄﾞ").ToString(), Module_ALL.Rdr("保険種別名").ToString(), Module_ALL.Rdr("保険者番号").ToString(), Module_ALL.Rdr("続柄").ToString(), Module_ALL.Rdr("まる福").ToString(), Module_ALL.Rdr("施術日数")})
        Loop
        Module_ALL.Rdr.Close()
        ToolStripStatusLabel.Text = "レポート初期化中..."
        Application.DoEvents()
        Dim rpt As New R発行一覧表()
        With rpt
            .SetDataSource(ds)
            .SetParameterValue("月度（年号）", Date.Parse(Module_ALL.M月度).ToString("gg", Module_ALL.CI_jaJP))
            .SetParameterValue("月度（年）", Date.Parse(Module_ALL.M月度).ToString("yy", Module_ALL.CI_jaJP).TrimStart(New Char() {"0"c}))
            .SetParameterValue("月度（月）", Date.Parse(Module_ALL.M月度).Month)
            .SetParameterValue("施術者名", Module_ALL.M施術者名)
            Module_ALL.CRレポート名 = "発行一覧表"
            Using frm As New Preview_Frm()
                frm.CrystalReportViewer.ReportSource = rpt
                frm.CrystalReportViewer.Zoom(2)
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using
            .Dispose()
        End With
        ToolStripStatusLabel.Text = ""
    End Sub

    ''' <summary>
    ''' Builds one calendar-shaped row per patient for the month after M月度, also adding receipt data
    ''' to repDataSet. It then previews the front and back entry-sheet layouts one after the other.
    ''' </summary>
    Private Sub Btn_他データ入力用シート_Click(sender As Object, e As EventArgs) Handles Btn_他データ入力用シート.Click
        Module_Calculate.repDataSet.Clear()
        Dim 翌月 As Date
        Dim 開始曜日 As Integer, 日数 As Integer
        Dim adapter As OleDbDataAdapter
        Dim table As DataTable
        Dim rpt表面 As ReportDocument, rpt裏面 As ReportDocument
        翌月 = Date.Parse(Module_ALL.M月度).AddMonths(1)
        開始曜日 = Weekday(翌月, FirstDayOfWeek.Sunday)
        日数 = Date.DaysInMonth(Date.Parse(CStr(翌月)).Year, Date.Parse(CStr(翌月)).Month)
        ToolStripStatusLabel.Text = "印刷データ作成中..."
        Application.DoEvents()
        adapter = New OleDbDataAdapter("SELECT 患者ID FROM [Q_連続印刷（その他）]", Module_ALL.Cnn)
        table = New DataTable()
        adapter.Fill(table)
        ' With no patients, it shows a message and releases the table and adapter before any
        ' report is built.
        If table.Rows.Count = 0 Then
            MessageBox.Show("該当するデータはありません", "データ入力用シート", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ToolStripStatusLabel.Text = ""
            table.Dispose()
            adapter.Dispose()
            Exit Sub
        End If
        Using dv As New DataView(table)
            For Each drv As DataRowView In dv
                Module_連続印刷共通.レセプト印刷データ作成(drv("患者ID").ToString())
                Dim row As DataRow = Module_Calculate.repDataSet.tblデータ入力用シート.NewRow()
                row(0) = drv("患者ID").ToString()
                ' Column 0 holds the ID, and day d lands in column 開始曜日 + d − 1, where 開始曜日 runs
                ' from 1 for Sunday to 7 for Saturday. A 30-day month whose 翌月 date is a Wednesday
                ' (4) fills columns 4 to 33; a 31-day month starting on Saturday needs column 37.
                Dim col As Integer = 開始曜日
                For 日 As Integer = 1 To 日数
                    row(col) = 日
                    col += 1
                Next
                Module_Calculate.repDataSet.tblデータ入力用シート.Rows.Add(row)
            Next
        End Using
        table.Dispose()
        adapter.Dispose()
        ToolStripStatusLabel.Text = "データ入力用シート（表面）レポート初期化中..."
        Application.DoEvents()
        rpt表面 = New ReportDocument()
        With rpt表面
            .FileName = Module_ALL.Report_Path & "\Rデータ入力用シート.rpt"
            .SetDataSource(Module_Calculate.repDataSet)
            .Refresh()
            ' The parameters use 翌月, not M月度, so both sheets are headed with the following month.
            .SetParameterValue("月度（年号）", 翌月.ToString("gg", Module_ALL.CI_jaJP))
            .SetParameterValue("月度（年）", 翌月.ToString("yy", Module_ALL.CI_jaJP).TrimStart(New Char() {"0"c}))
            .SetParameterValue("月度（月）", 翌月.Month)
            Module_ALL.CRレポート名 = "データ入力用シート"
            Using frm表面 As New Preview_Frm()
                frm表面.CrystalReportViewer.ReportSource = rpt表面
                frm表面.CrystalReportViewer.Zoom(2)
                frm表面.ShowDialog(Me)
                frm表面.Dispose()
            End Using
            ' The front document is disposed before the back one is built. The back uses the same
            ' data and parameters with a different layout file.
            .Dispose()
            ToolStripStatusLabel.Text = "データ入力用シート（裏面）レポート初期化中..."
            Application.DoEvents()
            rpt裏面 = New ReportDocument()
            With rpt裏面
                .FileName = Module_ALL.Report_Path & "\Rデータ入力用シート裏面.rpt"
                .SetDataSource(Module_Calculate.repDataSet)
                .Refresh()
                .SetParameterValue("月度（年号）", 翌月.ToString("gg", Module_ALL.CI_jaJP))
                .SetParameterValue("月度（年）", 翌月.ToString("yy", Module_ALL.CI_jaJP).TrimStart(New Char() {"0"c}))
                .SetParameterValue("月度（月）", 翌月.Month)
                Module_ALL.CRレポート名 = "データ入力用シート（裏面）"
                Using frm裏面 As New Preview_Frm()
                    frm裏面.CrystalReportViewer.ReportSource = rpt裏面
                    ToolStripStatusLabel.Text = "プレビュー起動中..."
                    Application.DoEvents()
                    frm裏面.CrystalReportViewer.Zoom(2)
                    frm裏面.ShowDialog(Me)
                    frm裏面.Dispose()
                End Using
                .Dispose()
                ToolStripStatusLabel.Text = ""
            End With
        End With
    End Sub

    ''' <summary>
    ''' Previews receipts for every patient with 連続発行FLG=1 at institution M機関ID. 施術印字FLG is set to 1
    ''' here, and this path has no print branch.
    ''' </summary>
    Private Sub Btn_様式用紙連続_Click(sender As Object, e As EventArgs) Handles Btn_様式用紙連続.Click
        Module_Calculate.repDataSet.Clear()
        ToolStripStatusLabel.Text = "連続印刷データ作成中..."
        Application.DoEvents()
        Dim adapter As New OleDbDataAdapter("SELECT 患者ID FROM [E_患者シート] WHERE (連続発行FLG=1) AND (機関ID=" & CStr(Module_ALL.M機関ID) & ")", Module_ALL.Cnn)
        Dim table As New DataTable()
        adapter.Fill(table)
        If table.Rows.Count = 0 Then
            MessageBox.Show("該当するデータはありません", "様式用紙（施術なし）", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ToolStripStatusLabel.Text = ""
            table.Dispose()
            adapter.Dispose()
            Exit Sub
        End If
        Dim レポート名 As String
        Dim rpt As ReportDocument
        Using dv As New DataView(table)
            For Each drv As DataRowView In dv
                Module_連続印刷共通.レセプト印刷データ作成(drv("患者ID").ToString())
            Next
        End Using
        adapter.Dispose()
        レポート名 = "Rレセプト"
        ' The layout is chosen from the INI entry レセプト様式/TYPE (default 0), not from wレセプト様式 and
        ' M月度 as in 連続印刷レセプト_印刷.
        If Module_ALL.余白設定読込("レセプト様式", "TYPE", 0) = 0 Then
            レポート名 &= "旧様式"
        End If
        余白設定("レセプト")
        ToolStripStatusLabel.Text = "レセプト／レポート初期化中..."
        Application.DoEvents()
        rpt = New ReportDocument()
        rpt.FileName = Module_ALL.Report_Path & レポート名 & ".rpt"
        rpt.SetDataSource(Module_Calculate.repDataSet)
        With rpt
            .Refresh()
            ' Margins are applied here without 印刷処理's positive-value test, using the same scaling.
            Dim margins As PageMargins = .PrintOptions.PageMargins
            margins.topMargin = CInt(w上余白 * 10 * 56.6929)
            margins.leftMargin = CInt(w左余白 * 10 * 56.6929)
            margins.bottomMargin = CInt(w下余白 * 10 * 56.6929)
            margins.rightMargin = CInt(w右余白 * 10 * 56.6929)
            .PrintOptions.ApplyPageMargins(margins)
            .SetParameterValue("印刷様式FLG", 0)
            .SetParameterValue("印刷様式FLG", 0, "摘要")
            .SetParameterValue("施術印字FLG", 1)
            .SetParameterValue("施術印字FLG", 1, "マッサージ")
            .SetParameterValue("施術印字FLG", 1, "鍼灸")
            .SetParameterValue("施術印字FLG", 1, "施術日")
            Module_ALL.CRレポート名 = "療養費支給申請書（様式用紙／施術なし）"
            Using frm As New Preview_Frm()
                frm.CrystalReportViewer.ReportSource = rpt
                frm.CrystalReportViewer.Zoom(100)
                frm.ShowDialog(Me)
                frm.Dispose()
            End Using
            rpt.Dispose()
            ToolStripStatusLabel.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' Finds the chosen patient's 1-based position in the ordered list and moves the scrollbar
    ''' there; if the patient isn't listed, nothing changes.
    ''' </summary>
    Private Sub Btn_検索_Click(sender As Object, e As EventArgs) Handles Btn_検索.Click
        Module_ALL.検索結果CD = ""
        F患者Dialog.ShowDialog()
        Application.DoEvents()
        If String.IsNullOrEmpty(Module_ALL.検索結果CD.Trim()) Then
            txt_患者ID.Focus()
            Exit Sub
        End If
        Dim 位置 As Integer = 1
        Module_ALL.Cmd.CommandText = "SELECT 患者ID FROM [Q_連続印刷（個別印刷）] ORDER BY ﾌﾘｶﾞﾅ,患者ID"
        Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
        Do While Module_ALL.Rdr.Read()
            If Module_ALL.検索結果CD = Module_ALL.Rdr("患者ID").ToString() Then
                ' The reader is closed before Value is set, because ValueChanged runs new commands
                ' on the same Cmd and Rdr. The position must lie between the scrollbar's Minimum
                ' and Maximum, or the assignment throws.
                Module_ALL.Rdr.Close()
                HScrollBar.Value = 位置
                ' Called directly because assigning an unchanged Value raises no event; when the
                ' value does change, the handler runs twice.
                HScrollBar_ValueChanged(HScrollBar, Nothing)
                Exit Sub
            End If
            位置 += 1
        Loop
        Module_ALL.Rdr.Close()
    End Sub

    Private Sub HScrollBar_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar.ValueChanged
        ' The designer's Minimum = 1 raises this (under Mono) before Load has opened the database.
        If Module_ALL.Cmd Is Nothing Then Exit Sub
        Dim 対象患者ID As String = ""
        ' TOP n, then reading to the last row, yields the nth patient: Value 3 → TOP 3 → the third
        ' row's ID. Value 0 drops TOP and yields the last patient, and an empty list leaves 対象患者ID
        ' empty.
        Module_ALL.Cmd.CommandText = "SELECT " & IIf(HScrollBar.Value > 0, "TOP " & CStr(HScrollBar.Value), "") & " * FROM [Q_連続印刷（個別印刷）] ORDER BY ﾌﾘｶﾞﾅ,患者ID"
        Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
        Do While Module_ALL.Rdr.Read()
            対象患者ID = Module_ALL.Rdr("患者ID").ToString()
        Loop
        Module_ALL.Rdr.Close()
        Dim 一年前 As Date, 期間終了 As Date
        Dim 施術日数 As Integer
        If Not String.IsNullOrEmpty(対象患者ID) Then
            Module_ALL.Cmd.CommandText = "SELECT * FROM [Q_連続印刷（個別印刷）] WHERE 患者ID='" & Replace(対象患者ID, "'", "''") & "'"
            Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
            If Module_ALL.Rdr.HasRows Then
                Module_ALL.Rdr.Read()
                ' Setting the ID first raises txt_患者ID_TextChanged when the text changes; that
                ' clears the labels and disables the buttons, and the lines below refill them.
                ' Reselecting the same patient leaves the text unchanged, so the buttons keep
                ' their state.
                txt_患者ID.Text = Module_ALL.Rdr("患者ID").ToString()
                lbl_フリガナ.Text = Module_ALL.Rdr("ﾌﾘｶﾞﾅ").ToString()
                lbl_患者名.Text = Module_ALL.Rdr("患者名").ToString()
                lbl_保険種別.Text = Module_ALL.Rdr("保険種別名").ToString()
                ' 施術種別 0 shows マ; any other value shows 鍼.
                lbl_施術別.Text = IIf(Module_ALL.Rdr("施術種別") = 0, "マ", "鍼")
                lbl_保険種別CD.Text = Module_ALL.Rdr("保険種別ｺｰﾄﾞ").ToString()
                lbl_保険者番号.Text = Module_ALL.Rdr("保険者番号").ToString()
                If Module_ALL.Rdr("@ﾚｾﾌﾟﾄ表面").ToString() <> "×" Then
                    Btn_レセプト.Enabled = True
                    Btn_様式用紙.Enabled = True
                End If
                If CBool(Module_ALL.Rdr("施術報告書交付FLG")) Then
                    Btn_施術報告書.Enabled = True
                End If
                If Module_ALL.M月度 <= "2024/09/01" AndAlso Module_ALL.Rdr("往療種別") = 1 Then
                    Btn_往療内訳表.Enabled = True
                End If
                Dim 委任代理人 As Integer = 0
                委任代理人 = CInt(Module_ALL.Rdr("@ﾚｾﾌﾟﾄ委任代理人"))
                If Module_ALL.Rdr("@委任代理人") >= 0 Then
                    委任代理人 = CInt(Module_ALL.Rdr("@委任代理人"))
                End If
                If 委任代理人 = 2 Then
                    lbl_償還払い.Visible = True
                    Module_Calculate.Z_償還払FLG = 1
                End If
            End If
            Module_ALL.Rdr.Close()
        End If
        ' This runs even when no patient was found, so that button stays off for those months.
        If Module_ALL.M月度 <= "2024/09/01" Then
            Btn_様式用紙.Enabled = False
        End If
        一年前 = Date.Parse(Module_ALL.M月度).AddYears(-1)
        期間終了 = Date.Parse(Module_ALL.M月度).AddMonths(-11)
        期間終了 = 期間終了.AddDays(-1)
        ' If M月度 is the 1st of a month, 一年前 is the 1st of that month a year back and 期間終了 the last
        ' day of it. Here, patients first treated before 一年前 qualify when A1..A31 add up to 16 or
        ' more. With no row, ExecuteScalar returns Nothing, which becomes "" and leaves the button
        ' off.
        Module_ALL.Cmd.CommandText = "SELECT 患者ID FROM [Q_連続印刷（状態記入書）] WHERE (患者ID='" & Replace(対象患者ID, "'", "''") & "') AND (初療年月日<#" & CStr(一年前) & "#) AND (A1+A2+A3+A4+A5+A6+A7+A8+A9+A10+A11+A12+A13+A14+A15+A16+A17+A18+A19+A20+A21+A22+A23+A24+A25+A26+A27+A28+A29+A30+A31)>=16"
        If Not String.IsNullOrEmpty(Convert.ToString(Module_ALL.Cmd.ExecuteScalar())) Then
            Btn_状態記入書.Enabled = True
        End If
        施術日数 = 0
        ' For patients first treated within that month, the loop counts the days from 初療日 to 31
        ' whose A column is positive, rather than summing the values. A count of 16 or more
        ' enables the button.
        Module_ALL.Cmd.CommandText = "SELECT * FROM [Q_連続印刷（状態記入書）] WHERE (患者ID='" & Replace(対象患者ID, "'", "''") & "') AND (初療年月日 BETWEEN #" & CStr(一年前) & "# AND #" & CStr(期間終了) & "#)"
        Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
        If Module_ALL.Rdr.HasRows Then
            Module_ALL.Rdr.Read()
            For 日 As Integer = CInt(Module_ALL.Rdr("初療日")) To 31
                If Module_ALL.Rdr("A" & 日.ToString()) > 0 Then
                    施術日数 += 1
                End If
            Next
        End If
        Module_ALL.Rdr.Close()
        If 施術日数 >= 16 Then
            Btn_状態記入書.Enabled = True
        End If
        txt_患者ID.Focus()
        txt_患者ID.SelectAll()
    End Sub

    Private Sub txt_患者ID_Enter(sender As Object, e As EventArgs) Handles txt_患者ID.Enter
        sender.SelectAll()
    End Sub

    Private Sub txt_患者ID_KeyDown(sender As Object, e As KeyEventArgs) Handles txt_患者ID.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
                ' Acts only while 患者名 is empty, which happens after typing triggers TextChanged;
                ' Enter on an already loaded patient does nothing.
                If String.IsNullOrEmpty(lbl_患者名.Text) Then
                    Dim wkID As Integer
                    ' The parse also catches pasted text that KeyPress cannot filter.
                    If Integer.TryParse(txt_患者ID.Text.Trim(), wkID) = False Then
                        MessageBox.Show("患者IDを 確認して下さい", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If
                    ' The ID is zero-padded, so "12" becomes "0012", and matched as text against
                    ' 患者ID. Stored IDs must therefore have the same padding.
                    txt_患者ID.Text = String.Format("{0:D4}", wkID)
                    Dim 位置 As Integer = 1
                    Module_ALL.Cmd.CommandText = "SELECT 患者ID FROM [Q_連続印刷（個別印刷）] ORDER BY ﾌﾘｶﾞﾅ,患者ID"
                    Module_ALL.Rdr = Module_ALL.Cmd.ExecuteReader()
                    Do While Module_ALL.Rdr.Read()
                        If txt_患者ID.Text = Module_ALL.Rdr("患者ID").ToString() Then
                            Module_ALL.Rdr.Close()
                            HScrollBar.Value = 位置
                            HScrollBar_ValueChanged(HScrollBar, Nothing)
                            Exit Sub
                        End If
                        位置 += 1
                    Loop
                    Module_ALL.Rdr.Close()
                    txt_患者ID.Focus()
                    txt_患者ID.SelectAll()
                End If
        End Select
    End Sub

    Private Sub 患者ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txt_患者ID.KeyPress
        ' Digits and control keys such as Backspace pass; every other character is swallowed.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clears every patient field, disables all per-patient buttons and resets Z_償還払FLG, so nothing
    ''' from the previous patient carries over.
    ''' </summary>
    Private Sub txt_患者ID_TextChanged(sender As Object, e As EventArgs) Handles txt_患者ID.TextChanged
        lbl_フリガナ.Text = ""
        lbl_患者名.Text = ""
        lbl_保険種別.Text = ""
        lbl_施術別.Text = ""
        lbl_保険種別CD.Text = ""
        lbl_保険者番号.Text = ""
        Btn_レセプト.Enabled = False
        Btn_施術報告書.Enabled = False
        Btn_往療内訳表.Enabled = False
        Btn_状態記入書.Enabled = False
        Btn_様式用紙.Enabled = False
        lbl_償還払い.Visible = False
        Module_Calculate.Z_償還払FLG = 0
    End Sub

End Class
