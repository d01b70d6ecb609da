Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

''' <summary>
''' Reads the practitioner and current month from a database named in an INI file, then totals claim
''' data and shows summary reports in a preview window. Load must finish first: it opens the shared
''' Cnn and Cmd, puts the Japanese calendar on CI_jaJP for the era formats, and fills M月度 and the
''' practitioner fields that the report buttons read. Each report button calls 集計 to clear
''' syuDataSet and total it in the selected mode, then runs its own aggregation. It then builds the
''' report through レポート作成, which binds syuDataSet and sets the month parameters, and finally hands
''' it to プレビュー, which shows it modally and disposes it.
''' </summary>
Public Class 集計表

#Region "メインフォーム"

    Private Sub 集計表_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Showing the form and pumping messages first lets the status text below appear during the
        ' slow startup steps.
        Me.Show()
        Application.DoEvents()

        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Close alone would let the rest of Load keep running; End stops the process at once.
            ' Each fatal check below uses the same pattern.
            Me.Close()
            End
        End If

        'INIファイルを読込み、DBのパスを取得
        ToolStripStatusLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        Dim returnString As New System.Text.StringBuilder
        ' The capacity is also the size passed to GetPrivateProfileString, including the
        ' terminating null, so at most 9 characters of the name are read.
        returnString.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", returnString, returnString.Capacity, 環境INI_Path)
        ' The empty default means a missing section or key ends up here.
        If String.IsNullOrEmpty(returnString.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'DB接続
        ToolStripStatusLabel.Text = "データベース接続中..."
        Application.DoEvents()

        Try
            ' The INI name is a folder under DATA_Path that holds the database file.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & returnString.ToString & "\鍼フォニー.dat;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        ' The "gg", "yy" and "ggy" formats used below give era names and era years only because of
        ' this calendar.
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar

        '管理マスタからの指定情報の取得
        ToolStripStatusLabel.Text = " 管理マスタ 取得中...しばらくお待ち下さい"
        Application.DoEvents()
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        Rdr = Cmd.ExecuteReader

        ' Only the first row of Q_施術者 is read; an empty result ends the program.
        If Rdr.HasRows = False Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        Rdr.Read()

        ' 月度 is kept as a zero-padded "yyyy/MM/dd" string and parsed again wherever its era, year
        ' or month is needed.
        M月度 = Date.Parse(Rdr.Item("月度")).ToString("yyyy/MM/dd")
        M会社名1 = Rdr.Item("会社名1").ToString
        M会社名2 = Rdr.Item("会社名2").ToString
        ' "ggy" gives the era and era year, so 2024/09/01 shows as " [ 令和6年9月分 ]".
        lbl_当月度.Text = " [ " & Date.Parse(M月度).ToString("ggy", CI_jaJP) & "年" & Date.Parse(M月度).Month & "月分 ]"

        ' With a blank 機関ID none of the fields below are assigned, so they keep their earlier
        ' values.
        If String.IsNullOrEmpty(Rdr.Item("機関ID").ToString) Then
            lbl_施術者名.Text = "？？施術者を確認して下さい"
        Else
            lbl_施術者名.Text = Rdr.Item("施術者名").ToString
            M機関ID = Rdr.Item("機関ID")
            M機関CD_マ = Rdr.Item("機関ｺｰﾄﾞ").ToString
            M施術者登録番号 = Rdr.Item("施術者登録番号").ToString
            M施術所名 = Rdr.Item("施術所名").ToString
            M施術者名 = Rdr.Item("施術者名").ToString
            M施術所住所 = Rdr.Item("所在地").ToString
            M県番号 = Rdr.Item("県番号").ToString
            M機関県外_県番号1 = Rdr.Item("県外_機関県番号1").ToString
            M機関県外_県番号2 = Rdr.Item("県外_機関県番号2").ToString
            M機関県外_機関CD1 = Rdr.Item("県外_機関ｺｰﾄﾞ1").ToString
            M機関県外_機関CD2 = Rdr.Item("県外_機関ｺｰﾄﾞ2").ToString
            M機関県外_表別1 = Rdr.Item("県外_表別1").ToString
            M機関県外_表別2 = Rdr.Item("県外_表別2").ToString
        End If
        Rdr.Close()

        '設定情報取得(保険請求端数処理)
        ToolStripStatusLabel.Text = "端数処理　読込中...しばらくお待ちください"
        Application.DoEvents()
        ' Only values above -1 replace the monthly rounding setting; -1 or less leaves the current
        ' value unchanged.
        Dim ret As Double = 余白設定読込("保険請求端数処理", "MONTH")
        If ret > -1 Then
            Z_保険端数処理_月 = ret
        End If

        '総括票を集計しない保険者（印刷設定マスタ）
        Array.Clear(Kp_保険者番号, 0, Kp_保険者番号.Length)
        ' OleDb binds "?" placeholders by position, so the parameter's name has no effect and only
        ' its order counts.
        Cmd.CommandText = "SELECT 保険者番号 FROM [M_印刷設定] WHERE (総括票=?) ORDER BY 保険者番号"
        Cmd.Parameters.Clear()
        Cmd.Parameters.Add("@総括票", OleDbType.Integer).Value = 1
        Rdr = Cmd.ExecuteReader
        Dim i As Integer = 0
        ' The loop stops when the array is full, so rows past its last slot are not stored; the
        ' array was cleared just above, so any slots left unfilled hold Nothing.
        While Rdr.Read AndAlso i <= Kp_保険者番号.Length - 1
            Kp_保険者番号(i) = Rdr.Item("保険者番号").ToString
            i += 1
        End While
        Rdr.Close()
        ' Cmd is shared, so the parameter is removed before any later command reuses it.
        Cmd.Parameters.Clear()

        '保険種別（先頭は全て）
        Dim dt As New DataTable
        Using da As New OleDbDataAdapter("SELECT 保険種別ｺｰﾄﾞ, 保険種別名 FROM [M_保険種別] ORDER BY 保険種別ｺｰﾄﾞ", Cnn)
            da.Fill(dt)
        End Using
        ' A row with code 0 is put first as the "all types" choice.
        Dim dr As DataRow = dt.NewRow
        dr("保険種別ｺｰﾄﾞ") = 0
        dr("保険種別名") = "（全て）"
        dt.Rows.InsertAt(dr, 0)
        Cmb_保険種別.DataSource = dt
        Cmb_保険種別.DisplayMember = "保険種別名"
        Cmb_保険種別.ValueMember = "保険種別ｺｰﾄﾞ"
        ' Index 0 selects the inserted "（全て）" row.
        Cmb_保険種別.SelectedIndex = 0

        ToolStripStatusLabel.Text = ""
    End Sub

    Private Sub 集計表_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                ' Focus moves forward through tab stops only, including nested controls, and wraps
                ' back to the first.
                Call SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.Escape
                Me.Btn_ESC.PerformClick()
        End Select
    End Sub

    Private Sub 集計表_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Cmd Is Nothing Then Cmd.Dispose()
        ' The colon keeps Dispose inside the single-line If, so it runs only when Cnn exists.
        If Not Cnn Is Nothing Then Cnn.Close() : Cnn.Dispose()
    End Sub
#End Region

#Region "ボタンイベント"

    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    Private Sub 保険者番号_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 保険者番号.KeyPress
        ' Only digits and control keys such as Backspace get through; any other key press is
        ' dropped.
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    '集計（毎回 syuDataSet をクリアしてから）
    Private Sub 集計()
        syuDataSet.Clear()
        ' 返戻 selects mode 1 and 全て selects mode 2; any other selection falls back to mode 0.
        If RBtn_返戻.Checked Then
            データ集計(1)
        ElseIf RBtn_全て.Checked Then
            データ集計(2)
        Else
            データ集計(0)
        End If
        ToolStripStatusLabel.Text = ""
    End Sub

    Private Sub Btn_総括表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_総括表.Click

        '余白設定読込
        Dim Ret As Double
        ' Four slots, indexes 0 to 3, in the same order as 余白名.
        Dim Margin(3) As Double
        Dim 余白名() As String = {"TOPMARGIN", "LEFTMARGIN", "BOTTOMMARGIN", "RIGHTMARGIN"}
        For i As Integer = 0 To 3
            Ret = 余白設定読込("総括表", 余白名(i))
            ' A result of -1 means the INI read failed, so the button stops before any totals are
            ' built.
            If Ret = -1 Then
                MessageBox.Show("INIファイル読み込みに失敗しました。(" & 余白名(i) & ")", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Margin(i) = Ret
        Next

        集計()
        総括表集計()

        Dim CrRepDocument As ReportDocument = レポート作成("R集計表（総括表）.rpt", "総括表")
        With CrRepDocument
            Dim CrMargin As PageMargins = .PrintOptions.PageMargins
            ' Each INI value is taken as centimetres: ×10 gives millimetres, and 56.6929 is twips
            ' per millimetre (1440/25.4). So 1.5 becomes about 850 twips.
            CrMargin.topMargin = Margin(0) * 10 * 56.6929
            CrMargin.leftMargin = Margin(1) * 10 * 56.6929
            CrMargin.bottomMargin = Margin(2) * 10 * 56.6929
            CrMargin.rightMargin = Margin(3) * 10 * 56.6929
            ' The edited margins take effect only when they are applied here.
            .PrintOptions.ApplyPageMargins(CrMargin)

            .SetParameterValue("機関番号", M機関CD_マ)
            .SetParameterValue("施術者名", M施術者名)

            .SetParameterValue("sub月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("sub月度（年）", Date.Parse(M月度).ToString("yy", CI_jaJP))
            .SetParameterValue("sub月度（月）", Date.Parse(M月度).Month)
            .SetParameterValue("sub施術者名", M施術者名)
            .SetParameterValue("sub機関番号", M機関CD_マ)
            .SetParameterValue("sub手数料額", z手数料額)
            .SetParameterValue("sub様式印刷FLG", 0)
        End With
        プレビュー(CrRepDocument, "総括表")

    End Sub

    Private Sub Btn_総括票1国保_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_総括票1国保.Click

        集計()
        ' When this aggregation returns False, nothing is built or previewed.
        If 総括票1国保集計() = False Then Exit Sub

        Dim CrRepDocument As ReportDocument = レポート作成("R集計表（総括票１国連）.rpt", "総括票(Ⅰ)国保連合")
        With CrRepDocument
            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("登録記号番号", M施術者登録番号)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("所在地", M施術所住所)
        End With
        プレビュー(CrRepDocument, "総括票（Ⅰ）国保連合")

    End Sub

    Private Sub Btn_総括票2国保_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_総括票2国保.Click

        集計()
        If 総括票2国保集計() = False Then Exit Sub

        Dim CrRepDocument As ReportDocument = レポート作成("R集計表（総括票２国連）.rpt", "総括票(Ⅱ)国保連合")
        With CrRepDocument
            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("登録記号番号", M施術者登録番号)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("所在地", M施術所住所)
            .SetParameterValue("県番号", M県番号)
            ' Only the era name is filled in; the year, month and day stay blank.
            .SetParameterValue("申請日", Date.Parse(M月度).ToString("gg", CI_jaJP) & "    年　　　月　　　日")
        End With
        プレビュー(CrRepDocument, "総括票（Ⅱ）国保連合")

    End Sub

    Private Sub Btn_総括票2その他_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_総括票2その他.Click

        集計()
        If 総括票2その他集計() = False Then Exit Sub

        Dim CrRepDocument As ReportDocument = レポート作成("R集計表（総括票２その他）.rpt", "総括票(Ⅱ)その他")
        With CrRepDocument
            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("登録記号番号", M施術者登録番号)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("県番号", M県番号)
        End With
        プレビュー(CrRepDocument, "総括票（Ⅱ）")

    End Sub

    '集計表のレポート：syuDataSet と月度（年号・年・月）のパラメータ
    Private Function レポート作成(ByVal ファイル名 As String, ByVal 帳票名 As String) As ReportDocument
        ToolStripStatusLabel.Text = 帳票名 & "／レポート初期化中..."
        Application.DoEvents()
        Dim CrRepDocument As New ReportDocument()
        With CrRepDocument
            ' The .rpt file is loaded from Report_Path, and syuDataSet, already totalled by the
            ' caller, becomes its data.
            .FileName = Report_Path & ファイル名
            .SetDataSource(syuDataSet)
            .Refresh()
            ' With the Japanese calendar, "gg" gives the era name and "yy" a two-digit era year,
            ' e.g. 令和, 06, 9 for 2024/09/01.
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", Date.Parse(M月度).ToString("yy", CI_jaJP))
            .SetParameterValue("月度（月）", Date.Parse(M月度).Month)
        End With
        Return CrRepDocument
    End Function

    'プレビュー画面に表示（印刷はプレビュー画面から）
    Private Sub プレビュー(ByVal CrRepDocument As ReportDocument, ByVal レポート名 As String)
        ' The name goes into the shared CRレポート名 before the viewer opens.
        CRレポート名 = レポート名
        Using Frm As New Preview_Frm
            Frm.CrystalReportViewer.ReportSource = CrRepDocument
            ToolStripStatusLabel.Text = "プレビュー起動中..."
            Application.DoEvents()
            ' Zoom level 2 is the Crystal viewer's whole-page view.
            Frm.CrystalReportViewer.Zoom(2)
            ' ShowDialog blocks until the preview closes, so the report stays in use until then.
            Frm.ShowDialog(Me)
            Frm.Dispose()
        End Using
        ' The report document is disposed here, so callers must not touch it after プレビュー returns.
        CrRepDocument.Dispose()
        ToolStripStatusLabel.Text = ""
    End Sub

#End Region

End Class
