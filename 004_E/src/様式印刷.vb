' Lets the user print or preview a chosen set of blank report forms, filled with the clinic's
' master details and with placeholder rows built in code. Startup in Shown finds the database
' through an INI setting, opens the shared connection and copies the first row of the master query
' into shared variables such as M月度 and M施術者名. The click handler then calls one function per
' checked form in a fixed order. Each function fills repDataSet or syuDataSet, loads an .rpt file
' into a ReportDocument, applies INI margins and parameters, and hands the document to 印刷処理 or a
' modal preview. When a function returns False, every form after it in that order is skipped.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Globalization

''' <summary>
''' The class uses shared variables such as Cnn, Cmd, Rdr, repDataSet, syuDataSet, CRレポート名 and the
''' M-prefixed master values. Shown fills them and the report functions read them, so no report can
''' run before Shown has finished.
''' </summary>
Public Class 様式印刷

#Region "メインフォーム"

    ''' <summary>
    ''' Only check boxes placed directly on the form get the colour handler, because Me.Controls
    ''' lists top-level controls only. A check box moved into a panel or group box would keep its
    ''' default colour.
    ''' </summary>
    Private Sub M様式印刷_Frm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myControl As Control
        ' Calling Show inside Load makes the window visible and painted before the slow startup
        ' work in Shown begins.
        Me.Show()
        Application.DoEvents()

        For Each myControl In Me.Controls
            If TypeOf myControl Is CheckBox Then
                AddHandler DirectCast(myControl, CheckBox).CheckedChanged, AddressOf Chk_印刷物_CheckedChanged
            End If
        Next
    End Sub

    ''' <summary>
    ''' Startup runs in this order: application path, INI data source name, connection, calendar
    ''' setup, master row, rounding setting, then the cutoff check. Any failure shows a message,
    ''' closes the form and ends the whole program with End, so later steps never see a
    ''' half-initialised state.
    ''' </summary>
    Private Sub M様式印刷_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' GetAppPath returning -1 is treated as failure. Nothing else in this form can run without
        ' the paths it sets.
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'INIファイルを読込み、DBのパスを取得
        ToolStripStatusLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        ' The buffer capacity is also the size passed to GetPrivateProfileString, so a NAME value
        ' is cut off to fit in 10 characters. If the key is missing or blank, the buffer stays
        ' empty and startup stops.
        Dim returnString As New System.Text.StringBuilder
        returnString.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", returnString, returnString.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(returnString.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        'DB接続
        ToolStripStatusLabel.Text = "データベース接続中..."
        Application.DoEvents()

        Try
            ' The database file path is DATA_Path, then the INI NAME value as a folder segment,
            ' then a fixed file name. Cmd is created once from this connection and is reused for
            ' the master query below.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & returnString.ToString & "\鍼フォニー.dat;Jet OLEDB:Database Password=<DB_PASSWORD>;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End Try

        ' Giving the culture a JapaneseCalendar makes the "gg" and "yy" formats used in every
        ' report produce the era name and the year within the era, instead of Gregorian values.
        CI_jaJP.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar

        '管理マスタからの指定情報の取得
        ToolStripStatusLabel.Text = " 管理マスタ 取得中...しばらくお待ち下さい"
        Application.DoEvents()
        Cmd.CommandText = "SELECT * FROM [Q_施術者]"
        ' Only the first row of the master query is read. Its values feed every report's
        ' parameters.
        Rdr = Cmd.ExecuteReader

        ' A master query with no rows ends the program, because every form needs these values.
        If Rdr.HasRows = False Then
            Rdr.Close()
            ToolStripStatusLabel.Text = ""
            MessageBox.Show("【管理マスタ】に不備があります。システムを起動できません。", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            End
        End If

        Rdr.Read()

        ' 月度 is stored as a "yyyy/MM/dd" string, and each report parses it back with Date.Parse.
        ' The fixed-width text also lets it be compared as a string against the cutoff below.
        Dim d_Work As Date = Date.Parse(Rdr.Item("月度"))
        M月度 = d_Work.ToString("yyyy/MM/dd")
        M会社名1 = Rdr.Item("会社名1").ToString
        M会社名2 = Rdr.Item("会社名2").ToString
        ' The same column fills two variables here, and 施術者登録番号 does the same on the next lines.
        ' Reports that read either name get identical text.
        M機関CD_マ = Rdr.Item("機関ｺｰﾄﾞ").ToString
        M機関CD_鍼 = Rdr.Item("機関ｺｰﾄﾞ").ToString
        M施術者登録番号 = Rdr.Item("施術者登録番号").ToString
        M登録記号番号 = Rdr.Item("施術者登録番号").ToString
        M施術所名 = Rdr.Item("施術所名").ToString
        M施術者名 = Rdr.Item("施術者名").ToString
        M施術所郵便番号 = Rdr.Item("郵便番号").ToString
        M施術所住所 = Rdr.Item("所在地").ToString
        M施術所電話番号 = Rdr.Item("電話番号").ToString
        M施術所FAX番号 = Rdr.Item("FAX番号").ToString
        M施術者会員番号 = Rdr.Item("会員番号").ToString
        M県番号 = Rdr.Item("県番号").ToString

        Rdr.Close()

        '設定情報取得(保険請求端数処理)
        Dim ret As Double
        ToolStripStatusLabel.Text = "端数処理　読込中...しばらくお待ちください"
        Application.DoEvents()
        ' 余白設定読込 returns -1 when the setting cannot be read, and then Z_保険端数処理_月 keeps its current
        ' value. The receipt forms later map 0 to 切捨, 1 to 切上 and any other value to 四捨五入.
        ret = 余白設定読込("保険請求端数処理", "MONTH")
        If ret > -1 Then
            Z_保険端数処理_月 = ret
        End If

        ' This is a plain string comparison. It follows date order only because M月度 uses a
        ' four-digit year and zero-padded month and day. A later 月度 disables and strikes out the
        ' 往療内訳表 choice.
        If M月度 > "2024/09/01" Then
            Me.Chk_往療内訳表.Enabled = False
            Me.Chk_往療内訳表.Font = New Drawing.Font(Me.Chk_往療内訳表.Font, FontStyle.Strikeout)
        End If

        ToolStripStatusLabel.Text = ""
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next tab-stop control, including nested ones, and wraps from the
    ''' last control to the first. Escape goes through Btn_ESC, so closing follows the same path as
    ''' clicking it.
    ''' </summary>
    Private Sub M様式印刷_KeyDown(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                e.Handled = True
                Call SelectNextControl(Me.ActiveControl, True, True, True, True)
            Case Keys.Escape
                Me.Btn_ESC.PerformClick()
        End Select

    End Sub

    ''' <summary>
    ''' In a single-line If, statements joined by colons all belong to the Then part, so Close and
    ''' Dispose both run only when Cnn exists.
    ''' </summary>
    Private Sub M様式印刷_Frm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not Cmd Is Nothing Then Cmd.Dispose()
        If Not Cnn Is Nothing Then Cnn.Close() : Cnn.Dispose()
        Me.Dispose()
    End Sub
#End Region

#Region "ボタンイベント"

    Private Sub Btn_ESC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ESC.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sender is late-bound under Option Strict Off, so Checked and ForeColor are looked up at run
    ''' time. The radio choice also sets the second argument of 印刷データ作成: 0 when マッサージ is checked,
    ''' otherwise 1.
    ''' </summary>
    Private Sub RBtn_マッサージ_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs) Handles RBtn_鍼灸.CheckedChanged, RBtn_マッサージ.CheckedChanged
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause. Load attaches it to each top-level check box.
    ''' </summary>
    Private Sub Chk_印刷物_CheckedChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
        If Sender.Checked = True Then
            Sender.ForeColor = Color.MediumBlue
        Else
            Sender.ForeColor = SystemColors.ControlText
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole text on entry lets a typed number replace the old count.
    ''' </summary>
    Private Sub 印刷枚数_Enter(ByVal Sender As Object, ByVal e As System.EventArgs) Handles 印刷枚数.Enter
        Sender.SelectAll()
    End Sub

    ''' <summary>
    ''' Only digits and control keys such as Backspace get through, so a minus sign cannot be typed.
    ''' </summary>
    Private Sub 印刷枚数_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles 印刷枚数.KeyPress
        If Char.IsDigit(e.KeyChar) = False AndAlso Char.IsControl(e.KeyChar) = False Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' After checking everything, 往療内訳表 is unchecked again when 月度 is past the cutoff, matching the
    ''' disabled state set in Shown.
    ''' </summary>
    Private Sub Btn_チェックON_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_チェックON.Click
        Dim myControl As Control

        For Each myControl In Me.Controls
            If TypeOf myControl Is CheckBox Then
                DirectCast(myControl, CheckBox).Checked = True
            End If
        Next

        If M月度 > "2024/09/01" Then
            Me.Chk_往療内訳表.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Every top-level check box is cleared, including the disabled one.
    ''' </summary>
    Private Sub Btn_チェックOFF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_チェックOFF.Click
        Dim myControl As Control

        For Each myControl In Me.Controls
            If TypeOf myControl Is CheckBox Then
                DirectCast(myControl, CheckBox).Checked = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' One handler serves both buttons and tells them apart by sender.Name. Only the print path
    ''' asks for confirmation and checks the copy count. TryParse fails on empty or too-large text,
    ''' and zero is rejected next. Preview never reads the count.
    ''' </summary>
    Private Sub Btn_印刷プレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
                                                                                               Btn_プレビュー.Click, _
                                                                                               Btn_印刷.Click

        Dim 処理 As String

        If sender.Name = "Btn_印刷" Then
            ' Answering No jumps to RTN, which simply ends the handler without building any
            ' report.
            If MessageBox.Show("印刷を開始しますが、よろしいですか？", "印刷", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = MsgBoxResult.No Then GoTo RTN

            '*** 2014/12/09 印刷枚数チェック追加
            Dim Num As Integer

            If Not Integer.TryParse(印刷枚数.Text, Num) Then
                MessageBox.Show("[印刷枚数]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                印刷枚数.Focus()
                Exit Sub
            End If

            If Num = 0 Then
                MessageBox.Show("[印刷枚数]を確認してください。（1枚以上で指定）", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                印刷枚数.Focus()
                Exit Sub
            End If

        End If

        'チェック
        If Chk_施術録表.Checked = False _
        AndAlso Chk_施術録裏.Checked = False _
        AndAlso Chk_レセプト.Checked = False _
        AndAlso Chk_データ入力用シート.Checked = False _
        AndAlso Chk_領収書.Checked = False _
        AndAlso Chk_領収書明細書.Checked = False _
        AndAlso Chk_状態記入書.Checked = False _
        AndAlso Chk_往療内訳表.Checked = False _
        AndAlso Chk_総括表.Checked = False _
        AndAlso Chk_総括票1国保.Checked = False _
        AndAlso Chk_総括票2国保.Checked = False _
        AndAlso Chk_総括票2.Checked = False _
        AndAlso Chk_福祉.Checked = False _
        AndAlso Chk_福祉送付書.Checked = False _
        AndAlso Chk_施術報告書.Checked = False _
        AndAlso Chk_日計表.Checked = False _
        AndAlso Chk_レセプト旧.Checked = False Then
            ' This point is reached only when none of the 17 form check boxes is checked.
            MessageBox.Show("[印刷物]を確認してください。", "入力エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Chk_施術録表.Focus()
            Exit Sub
        End If

        処理 = "印刷"
        ' Each report function compares this value with "印刷" only, so any other value means
        ' preview.
        If sender.Name = "Btn_プレビュー" Then 処理 = "プレビュー"

        ' AndAlso keeps an unchecked form from being built. The dispatch order differs from the
        ' check order above, and a False result skips all later forms. Because 福祉送付書 builds no
        ' data of its own, it shows whatever syuDataSet holds from the last of 総括表, the three 総括票
        ' forms or 福祉 that ran before it.
        If Chk_施術録表.Checked = True AndAlso 施術録表面(処理) = False Then GoTo RTN
        If Chk_施術録裏.Checked = True AndAlso 施術録裏面(処理) = False Then GoTo RTN
        If Chk_レセプト.Checked = True AndAlso レセプト(処理, "") = False Then GoTo RTN
        If Chk_施術報告書.Checked = True AndAlso 施術報告書(処理) = False Then GoTo RTN
        If Chk_領収書.Checked = True AndAlso 領収書(処理) = False Then GoTo RTN
        If Chk_領収書明細書.Checked = True AndAlso 領収書明細書(処理) = False Then GoTo RTN
        If Chk_状態記入書.Checked = True AndAlso 状態記入書(処理) = False Then GoTo RTN
        If Chk_往療内訳表.Checked = True AndAlso 往療内訳表(処理) = False Then GoTo RTN
        If Chk_総括表.Checked = True AndAlso 総括表(処理) = False Then GoTo RTN
        If Chk_総括票1国保.Checked = True AndAlso 総括票1国(処理) = False Then GoTo RTN
        If Chk_総括票2国保.Checked = True AndAlso 総括票2国(処理) = False Then GoTo RTN
        If Chk_総括票2.Checked = True AndAlso 総括票2他(処理) = False Then GoTo RTN
        If Chk_福祉.Checked = True AndAlso 福祉(処理) = False Then GoTo RTN
        If Chk_福祉送付書.Checked = True AndAlso 福祉送付書(処理) = False Then GoTo RTN
        If Chk_日計表.Checked = True AndAlso 日計表(処理) = False Then GoTo RTN
        If Chk_データ入力用シート.Checked = True AndAlso データ入力(処理) = False Then GoTo RTN
        ' The old-format receipt shares the レセプト function and differs only in the "旧様式" argument,
        ' which changes the .rpt file name.
        If Chk_レセプト旧.Checked = True AndAlso レセプト(処理, "旧様式") = False Then GoTo RTN
RTN:
    End Sub

    ''' <summary>
    ''' A new PrintDocument starts with the default printer, so every form goes to that printer and
    ''' its default paper source. The loop sends one copy per pass with collation off. Pages 0 to 0
    ''' mean the whole report. Integer.Parse relies on the count already checked in the click
    ''' handler.
    ''' </summary>
    Private Sub 印刷処理(ByVal RepDocument As ReportDocument)

        Dim pd As New PrintDocument()
        Dim i As Integer

        RepDocument.PrintOptions.PrinterName = pd.PrinterSettings.PrinterName
        RepDocument.PrintOptions.PaperSource = pd.PrinterSettings.DefaultPageSettings.PaperSource.RawKind

        ToolStripStatusLabel.Text = "印刷中..."
        Application.DoEvents()

        '*** 2014/12/09 印刷枚数チェック追加
        For i = 1 To Integer.Parse(印刷枚数.Text)
            RepDocument.PrintToPrinter(1, False, 0, 0)
        Next

    End Sub

#End Region

#Region "Check処理"
    ''' <summary>
    ''' Each form follows the same steps: fill repDataSet for the selected treatment type, read four
    ''' margins from the form's INI section, load and bind the .rpt, set parameters, then print or
    ''' preview and dispose. A -1 from any margin read stops here with False, so the remaining forms
    ''' are skipped.
    ''' </summary>
    Private Function 施術録表面(ByVal 処理 As String) As Boolean

        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        '余白設定読込
        Dim Ret As Double = 0
        ' These defaults are always replaced. Each margin is either read successfully or the
        ' function returns before using it.
        Dim Topmargin As Double = 0
        Dim Leftmargin As Double = 0
        Dim BottomMargin As Double = 0
        Dim RightMargin As Double = 0

        Ret = 余白設定読込("施術録(表面)", "TOPMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Topmargin = Ret
        End If

        Ret = 余白設定読込("施術録(表面)", "LEFTMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Leftmargin = Ret
        End If

        Ret = 余白設定読込("施術録(表面)", "BOTTOMMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            BottomMargin = Ret
        End If

        Ret = 余白設定読込("施術録(表面)", "RIGHTMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            RightMargin = Ret
        End If

        Dim CrRepDocument As ReportDocument
        Dim CrMargin As PageMargins

        'レポート初期化
        ToolStripStatusLabel.Text = "施術録（表面）／レポート初期化中..."
        Application.DoEvents()

        CrRepDocument = New ReportDocument()
        CrRepDocument.FileName = Report_Path & "R施術録表面.rpt"
        ' The data source is bound before Refresh, and parameters are set after it. Every report
        ' in this form follows that order.
        CrRepDocument.SetDataSource(repDataSet)
        CrRepDocument.Refresh()
        CrRepDocument.SetParameterValue("会社名", M会社名1 & M会社名2)

        'サイズ設定
        CrMargin = CrRepDocument.PrintOptions.PageMargins
        '余白を設定
        CrMargin.topMargin = Topmargin * 10 * 56.6929
        ' Each INI margin is multiplied by 10 and by 56.6929. For example, 1.5 becomes 1.5 × 10 ×
        ' 56.6929 = 850.39, which is rounded to 850 when stored in the integer margin field under
        ' Option Strict Off.
        CrMargin.leftMargin = Leftmargin * 10 * 56.6929
        CrMargin.bottomMargin = BottomMargin * 10 * 56.6929
        CrMargin.rightMargin = RightMargin * 10 * 56.6929
        CrRepDocument.PrintOptions.ApplyPageMargins(CrMargin)

        ' Any 処理 other than "印刷" falls through to preview.
        If 処理 = "印刷" Then
            '印刷開始
            印刷処理(CrRepDocument)
        Else
            'プレビュー画面に表示
            CRレポート名 = "施術録（表面）"
            Using Frm As New Preview_Frm
                Frm.CrystalReportViewer.ReportSource = CrRepDocument
                ToolStripStatusLabel.Text = "プレビュー起動中..."
                Application.DoEvents()
                Frm.CrystalReportViewer.Zoom(2)              'ズーム値を200%に指定
                ' ShowDialog blocks until the preview is closed. This keeps the report from being
                ' disposed while it is on screen and stops the next checked form from starting
                ' early.
                Frm.ShowDialog(Me)
                Frm.Dispose()
            End Using
        End If
        CrRepDocument.Dispose()

        ToolStripStatusLabel.Text = ""
        Return True
    End Function

    ''' <summary>
    ''' Same steps as 施術録表面, but with its own INI section and .rpt file and without the 会社名
    ''' parameter.
    ''' </summary>
    Private Function 施術録裏面(ByVal 処理 As String) As Boolean

        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        '余白設定読込
        Dim Ret As Double = 0
        Dim Topmargin As Double = 0
        Dim Leftmargin As Double = 0
        Dim BottomMargin As Double = 0
        Dim RightMargin As Double = 0

        Ret = 余白設定読込("施術録(裏面)", "TOPMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Topmargin = Ret
        End If

        Ret = 余白設定読込("施術録(裏面)", "LEFTMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Leftmargin = Ret
        End If

        Ret = 余白設定読込("施術録(裏面)", "BOTTOMMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            BottomMargin = Ret
        End If

        Ret = 余白設定読込("施術録(裏面)", "RIGHTMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            RightMargin = Ret
        End If

        Dim CrRepDocument As ReportDocument
        Dim CrMargin As PageMargins

        'レポート初期化
        ToolStripStatusLabel.Text = "施術録（裏面）／レポート初期化中..."
        Application.DoEvents()

        CrRepDocument = New ReportDocument()
        CrRepDocument.FileName = Report_Path & "R施術録裏面.rpt"
        CrRepDocument.SetDataSource(repDataSet)
        CrRepDocument.Refresh()

        'サイズ設定
        CrMargin = CrRepDocument.PrintOptions.PageMargins
        '余白を設定
        CrMargin.topMargin = Topmargin * 10 * 56.6929
        CrMargin.leftMargin = Leftmargin * 10 * 56.6929
        CrMargin.bottomMargin = BottomMargin * 10 * 56.6929
        CrMargin.rightMargin = RightMargin * 10 * 56.6929
        CrRepDocument.PrintOptions.ApplyPageMargins(CrMargin)

        If 処理 = "印刷" Then
            '印刷開始
            印刷処理(CrRepDocument)
        Else
            'プレビュー画面に表示
            CRレポート名 = "施術録（裏面）"
            Using Frm As New Preview_Frm
                Frm.CrystalReportViewer.ReportSource = CrRepDocument
                Frm.CrystalReportViewer.Zoom(2)              'ズーム値を200%に指定
                Frm.ShowDialog(Me)
                Frm.Dispose()
            End Using
        End If
        CrRepDocument.Dispose()

        ToolStripStatusLabel.Text = ""

        Return True
    End Function

    ''' <summary>
    ''' 種類 "旧様式" selects Rレセプト旧様式.rpt, and any other value selects Rレセプト.rpt. Both layouts take
    ''' their margins from the same レセプト INI section. This is the only caller that passes "レセプト" as
    ''' the first argument of 印刷データ作成.
    ''' </summary>
    Private Function レセプト(ByVal 処理 As String, ByVal 種類 As String) As Boolean

        印刷データ作成("レセプト", IIf(RBtn_マッサージ.Checked, 0, 1))

        Dim Rpt As String
        Rpt = "Rレセプト"
        If 種類 = "旧様式" Then Rpt = Rpt & "旧様式"

        '余白設定読込
        Dim Ret As Double = 0
        Dim Topmargin As Double = 0
        Dim Leftmargin As Double = 0
        Dim BottomMargin As Double = 0
        Dim RightMargin As Double = 0

        Ret = 余白設定読込("レセプト", "TOPMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Topmargin = Ret
        End If

        Ret = 余白設定読込("レセプト", "LEFTMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Leftmargin = Ret
        End If

        Ret = 余白設定読込("レセプト", "BOTTOMMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            BottomMargin = Ret
        End If

        Ret = 余白設定読込("レセプト", "RIGHTMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            RightMargin = Ret
        End If

        ToolStripStatusLabel.Text = "レセプト／レポート初期化中..."
        Application.DoEvents()

        Dim CrRepDocument As ReportDocument
        CrRepDocument = New ReportDocument()
        CrRepDocument.FileName = Report_Path & Rpt & ".rpt"
        CrRepDocument.SetDataSource(repDataSet)

        With CrRepDocument
            .Refresh()

            'サイズ設定
            Dim CrMargin As PageMargins
            CrMargin = .PrintOptions.PageMargins
            '余白を設定
            CrMargin.topMargin = Topmargin * 10 * 56.6929
            CrMargin.leftMargin = Leftmargin * 10 * 56.6929
            CrMargin.bottomMargin = BottomMargin * 10 * 56.6929
            CrMargin.rightMargin = RightMargin * 10 * 56.6929
            .PrintOptions.ApplyPageMargins(CrMargin)

            ' The three-argument SetParameterValue sets the parameter inside the named subreport.
            ' Each flag therefore gets a value in the main report and in each listed subreport:
            ' 印刷様式FLG is 0 and 施術印字FLG is 1.
            .SetParameterValue("印刷様式FLG", 0)
            .SetParameterValue("印刷様式FLG", 0, "摘要")
            .SetParameterValue("施術印字FLG", 1)
            .SetParameterValue("施術印字FLG", 1, "マッサージ")
            .SetParameterValue("施術印字FLG", 1, "鍼灸")
            .SetParameterValue("施術印字FLG", 1, "施術日")

            If 処理 = "印刷" Then
                '印刷開始
                印刷処理(CrRepDocument)
            Else
                'プレビュー画面に表示
                CRレポート名 = "療養費支給申請書（レセプト）"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)              'ズーム値を200%に指定
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
            .Dispose()
        End With

        ToolStripStatusLabel.Text = ""
        Return True
    End Function

    ''' <summary>
    ''' Builds the data-entry sheets for the month after 月度. One calendar row places day numbers by
    ''' weekday, and a visit table gets one clinic row plus 15 empty numbered rows. Both sheets
    ''' share that data, but only the back sheet gets the year and month.
    ''' </summary>
    Private Function データ入力(ByVal 処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        Dim D_work As Date
        Dim Y_work As Integer
        Dim DtR As DataRow
        D_work = Date.Parse(M月度)
        ' The sheets describe the following month. When 月度 falls in December, M_work is January of
        ' the next year, so the era year printed on the back sheet can differ from 月度's.
        Dim M_work As Date = D_work.AddMonths(1)

        DtR = repDataSet.tblデータ入力用シート.NewRow
        DtR.Item(0) = "0000"

        '日付部分（1列目）
        Y_work = Weekday(M_work, FirstDayOfWeek.Sunday)
        Dim MaxD_work As Integer = DateTime.DaysInMonth(Date.Parse(M_work).Year, Date.Parse(M_work).Month)
        Dim IndexNo As Integer
        For IndexNo = 1 To MaxD_work
            DtR.Item(Y_work) = IndexNo
            Y_work = Y_work + 1
        Next
        repDataSet.tblデータ入力用シート.Rows.Add(DtR)
        ' Row 0 of the visit table is the clinic itself, with its address. The loop then adds rows
        ' 1 to 15, all with the same "0000" key and blank text.
        repDataSet.tblデータ入力用シート往療.Rows.Add("0000", 0, "施術所", M施術所住所, 0)

        For IndexNo = 1 To 15
            DtR = repDataSet.tblデータ入力用シート往療.NewRow
            DtR.Item(0) = "0000"
            DtR.Item(1) = IndexNo
            DtR.Item(2) = ""
            DtR.Item(3) = ""
            DtR.Item(4) = 0
            repDataSet.tblデータ入力用シート往療.Rows.Add(DtR)
        Next

        Dim CrRepDocument As ReportDocument
        'レポート初期化
        ToolStripStatusLabel.Text = "データ入力用シート（表面）レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        CrRepDocument.FileName = Report_Path & "Rデータ入力用シート.rpt"
        CrRepDocument.SetDataSource(repDataSet)

        With CrRepDocument
            .Refresh()
            ' The front sheet gets only the era name. Year and month are left blank.
            .SetParameterValue("月度（年号）", M_work.ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "データ入力用シート"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()

        Dim CrRepDocument2 As ReportDocument
        'レポート初期化
        ToolStripStatusLabel.Text = "データ入力用シート（裏面）レポート初期化中..."
        Application.DoEvents()
        CrRepDocument2 = New ReportDocument()
        CrRepDocument2.FileName = Report_Path & "Rデータ入力用シート裏面.rpt"
        CrRepDocument2.SetDataSource(repDataSet)

        With CrRepDocument2
            .Refresh()
            .SetParameterValue("月度（年号）", M_work.ToString("gg", CI_jaJP))
            ' The back sheet fills the era, the two-digit era year from the Japanese calendar, and
            ' the month number of M_work.
            .SetParameterValue("月度（年）", M_work.ToString("yy", CI_jaJP))
            .SetParameterValue("月度（月）", M_work.Month)
            If 処理 = "印刷" Then
                印刷処理(CrRepDocument2)
            Else
                CRレポート名 = "データ入力用シート（裏面）"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument2
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument2.Dispose()

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Only a SIZE value of 4 changes the paper, to A4 portrait. Any other value, including -1 from
    ''' a failed read, keeps the layout stored in the .rpt file.
    ''' </summary>
    Private Function 領収書(ByVal 処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        Dim rptSz As Double = 余白設定読込("領収書", "SIZE")   '2:A4 4:A5横
        Dim CrRepDocument As ReportDocument

        ToolStripStatusLabel.Text = "領収書／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path & "R領収書.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            If rptSz = 4 Then
                .PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperA4
                .PrintOptions.PaperOrientation = PaperOrientation.Portrait
            End If

            ' Only the era comes from 月度. Year, month and day are passed empty.
            .SetParameterValue("年号", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("年", "")
            .SetParameterValue("月", "")
            .SetParameterValue("日", "")
            .SetParameterValue("会社名", M会社名1 & M会社名2)

            .SetParameterValue("印刷FLG", 1)
            ' IIf evaluates both branches before choosing, which is harmless here because both are
            ' string literals.
            .SetParameterValue("端数処理", IIf(Z_保険端数処理_月 = 0, "切捨", IIf(Z_保険端数処理_月 = 1, "切上", "四捨五入")))

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "領収書"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()
        CrRepDocument = Nothing

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Same parameters as 領収書, including the rounding label, bound to the itemised receipt layout
    ''' and without any paper-size change.
    ''' </summary>
    Private Function 領収書明細書(ByVal 処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        Dim rptSz As Double = 余白設定読込("領収書", "SIZE")   '2:A4 4:A5横
        Dim CrRepDocument As ReportDocument

        ToolStripStatusLabel.Text = "領収書／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path & "R領収書明細書.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            .SetParameterValue("年号", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("年", "")
            .SetParameterValue("月", "")
            .SetParameterValue("日", "")
            .SetParameterValue("会社名", M会社名1 & M会社名2)

            .SetParameterValue("印刷FLG", 1)
            .SetParameterValue("端数処理", IIf(Z_保険端数処理_月 = 0, "切捨", IIf(Z_保険端数処理_月 = 1, "切上", "四捨五入")))

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "領収書・明細書"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()
        CrRepDocument = Nothing

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Clearing syuDataSet empties all of its tables, not only tbl集計表, before 30 placeholder rows
    ''' are added. Because the clear happens before the margin reads, a margin failure still leaves
    ''' the dataset emptied.
    ''' </summary>
    Private Function 総括表(ByVal 処理 As String) As Boolean
        syuDataSet.Clear()
        Dim DtR As DataRow = Nothing

        For index As Integer = 1 To 30
            DtR = syuDataSet.tbl集計表.NewRow
            DtR("月度") = Date.Parse(M月度)
            DtR("集計月度") = Date.Parse(M月度)
            DtR("患者ID") = "B" & index
            DtR("施術種別") = 2
            ' Every placeholder row has the same 施術種別, 請求先番号 and 法定FLG, and only 患者ID changes,
            ' from B1 to B30.
            DtR("請求先番号") = 999999
            DtR("法定FLG") = 999
            syuDataSet.tbl集計表.Rows.Add(DtR)
        Next

        '余白設定読込
        Dim Ret As Double = 0
        Dim Topmargin As Double = 0
        Dim Leftmargin As Double = 0
        Dim BottomMargin As Double = 0
        Dim RightMargin As Double = 0

        Ret = 余白設定読込("総括表", "TOPMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(TOPMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Topmargin = Ret
        End If

        Ret = 余白設定読込("総括表", "LEFTMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(LEFTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            Leftmargin = Ret
        End If

        Ret = 余白設定読込("総括表", "BOTTOMMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(BOTTOMMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            BottomMargin = Ret
        End If

        Ret = 余白設定読込("総括表", "RIGHTMARGIN")
        If Ret = -1 Then
            MessageBox.Show("INIファイル読み込みに失敗しました。(RIGHTMARGIN)", "余白設定INI", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Else
            RightMargin = Ret
        End If

        Dim CrRepDocument As ReportDocument
        Dim CrMargin As PageMargins

        ToolStripStatusLabel.Text = "総括表／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path & "R集計表（総括表）.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()

            'サイズ設定
            CrMargin = CrRepDocument.PrintOptions.PageMargins
            '余白を設定
            CrMargin.topMargin = Topmargin * 10 * 56.6929
            CrMargin.leftMargin = Leftmargin * 10 * 56.6929
            CrMargin.bottomMargin = BottomMargin * 10 * 56.6929
            CrMargin.rightMargin = RightMargin * 10 * 56.6929
            CrRepDocument.PrintOptions.ApplyPageMargins(CrMargin)

            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            .SetParameterValue("機関番号", M機関CD_マ)
            .SetParameterValue("施術者名", M施術者名)

            ' The "sub" parameters repeat the main values for the embedded subreport. In addition,
            ' the fee amount is fixed at 0 and the form-print flag at 1.
            .SetParameterValue("sub月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("sub月度（年）", "")
            .SetParameterValue("sub月度（月）", "")
            .SetParameterValue("sub施術者名", M施術者名)
            .SetParameterValue("sub機関番号", M機関CD_マ)
            .SetParameterValue("sub手数料額", 0)
            .SetParameterValue("sub様式印刷FLG", 1)

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "総括表"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If

        End With
        CrRepDocument.Dispose()
        CrRepDocument = Nothing

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Adds 10 placeholder rows with まる福種別 9 and no margin settings, then passes the clinic's name,
    ''' address, phone and 県番号 values as parameters.
    ''' </summary>
    Private Function 福祉(ByVal 処理 As String) As Boolean
        syuDataSet.Clear()
        Dim DtR As DataRow = Nothing

        For index As Integer = 1 To 10
            DtR = syuDataSet.tbl集計表.NewRow
            DtR("月度") = Date.Parse(M月度)
            DtR("集計月度") = Date.Parse(M月度)
            DtR("患者ID") = "B" & index
            DtR("まる福種別") = 9
            DtR("法定FLG") = 999
            syuDataSet.tbl集計表.Rows.Add(DtR)
        Next

        Dim CrRepDocument As ReportDocument
        ToolStripStatusLabel.Text = "福祉医療費助成金請求書／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path & "R集計表（福祉医療）.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            .SetParameterValue("機関番号", M機関CD_マ)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("所在地", M施術所住所)
            .SetParameterValue("電話番号", M施術所電話番号)
            .SetParameterValue("県番号", M県番号)

            ' The same "7" is written into the 表別 column of the row built by 総括票2国.
            .SetParameterValue("表別", "7")
            .SetParameterValue("申請日", "")

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "福祉医療費助成金請求書"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()
        CrRepDocument = Nothing

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Builds no rows and does not clear syuDataSet. The report therefore shows whatever an earlier
    ''' function left there. A SIZE value of 4 switches to A4 landscape.
    ''' </summary>
    Private Function 福祉送付書(ByVal 処理 As String) As Boolean

        Dim rptSz As Double = 余白設定読込("福送付書", "SIZE")   '2:A4 4:A5横
        Dim CrRepDocument As ReportDocument

        ToolStripStatusLabel.Text = "福祉医療費助成金送付書／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path & "R集計表（福祉医療送付書）.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()

            If rptSz = 4 Then
                .PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperA4
                .PrintOptions.PaperOrientation = PaperOrientation.Landscape
            End If

            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            .SetParameterValue("機関番号", M機関CD_マ)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("所在地", M施術所住所)
            .SetParameterValue("県番号", M県番号)

            .SetParameterValue("表別", "7")

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "福祉医療費助成金送付書"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()
        CrRepDocument = Nothing

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Uses only the repDataSet rows and sets no parameters. The + joins two strings, so it behaves
    ''' like &amp;.
    ''' </summary>
    Private Function 状態記入書(ByVal 処理 As String) As Boolean

        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        Dim CrRepDocument As ReportDocument
        ToolStripStatusLabel.Text = "状態記入書／レポート初期化中..."
        Application.DoEvents()

        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path + "R状態記入書.rpt"
            .SetDataSource(repDataSet)
            .Refresh()

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "状態記入書"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Year and month are two spaces here rather than empty strings, unlike the other forms.
    ''' </summary>
    Private Function 往療内訳表(ByVal 処理 As String) As Boolean
        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        Dim CrRepDocument As ReportDocument
        ToolStripStatusLabel.Text = "往療内訳表／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()

        With CrRepDocument
            .FileName = Report_Path & "R往療内訳表.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "  ")
            .SetParameterValue("月度（月）", "  ")

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "往療内訳表"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' 医師名FLG is passed as 0. This form has no margin settings.
    ''' </summary>
    Private Function 施術報告書(ByVal 処理 As String) As Boolean

        印刷データ作成("", IIf(RBtn_マッサージ.Checked, 0, 1))

        Dim CrRepDocument As ReportDocument
        ToolStripStatusLabel.Text = "施術報告書／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path & "R施術報告書.rpt"
            .SetDataSource(repDataSet)
            .Refresh()
            .SetParameterValue("医師名FLG", 0)

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "施術報告書"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Adds 20 placeholder rows with an empty insurer number, 法定FLG 0 and the master's institution
    ''' code.
    ''' </summary>
    Private Function 総括票1国(ByVal 処理 As String) As Boolean
        syuDataSet.Clear()
        Dim DtR As DataRow = Nothing

        For index As Integer = 1 To 20
            DtR = syuDataSet.tbl集計表_支給申請書.NewRow
            DtR("保険者番号") = ""
            DtR("法定FLG") = 0
            DtR("機関ｺｰﾄﾞ") = M機関CD_マ
            syuDataSet.tbl集計表_支給申請書.Rows.Add(DtR)
        Next

        Dim CrRepDocument As ReportDocument
        ToolStripStatusLabel.Text = "総括票(Ⅰ)国保連合／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path & "R集計表（総括票１国連）.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("登録記号番号", M施術者登録番号)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("所在地", M施術所住所)

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "総括票（Ⅰ）国保連合"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()
        CrRepDocument = Nothing

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Uses a single placeholder row. 申請日 is built from the era name followed by spaces and the 年,
    ''' 月 and 日 characters, leaving the numbers to be written by hand.
    ''' </summary>
    Private Function 総括票2国(ByVal 処理 As String) As Boolean

        syuDataSet.Clear()
        Dim DtR As DataRow = Nothing
        DtR = syuDataSet.tbl集計表_支給申請書.NewRow
        DtR("保険者番号") = ""
        DtR("法定FLG") = 0
        DtR("機関ｺｰﾄﾞ") = M機関CD_マ
        DtR("表別") = "7"
        syuDataSet.tbl集計表_支給申請書.Rows.Add(DtR)

        Dim CrRepDocument As ReportDocument
        ToolStripStatusLabel.Text = "総括票(Ⅱ)国保連合／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument

            .FileName = Report_Path & "R集計表（総括票２国連）.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()

            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("登録記号番号", M施術者登録番号)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("所在地", M施術所住所)
            .SetParameterValue("県番号", M県番号)

            .SetParameterValue("申請日", Date.Parse(M月度).ToString("gg", CI_jaJP) & "    年　　　月　　　日")
            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "総括票（Ⅱ）国保連合"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()
        CrRepDocument = Nothing

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    ''' <summary>
    ''' Uses a single row with empty 機関ｺｰﾄﾞ and 表別, and omits the address parameter that the 国保
    ''' version passes.
    ''' </summary>
    Private Function 総括票2他(ByVal 処理 As String) As Boolean
        syuDataSet.Clear()
        Dim DtR As DataRow = Nothing
        DtR = syuDataSet.tbl集計表_支給申請書.NewRow
        DtR("保険者番号") = ""
        DtR("法定FLG") = 0
        DtR("機関ｺｰﾄﾞ") = ""
        DtR("表別") = ""
        syuDataSet.tbl集計表_支給申請書.Rows.Add(DtR)

        Dim CrRepDocument As ReportDocument
        ToolStripStatusLabel.Text = "総括票(Ⅱ)その他／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path & "R集計表（総括票２その他）.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            .SetParameterValue("会社名", M会社名1 & M会社名2)
            .SetParameterValue("登録記号番号", M施術者登録番号)
            .SetParameterValue("施術所名", M施術所名)
            .SetParameterValue("施術者名", M施術者名)
            .SetParameterValue("県番号", M県番号)

            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "総括票（Ⅱ）"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()
        CrRepDocument = Nothing

        ToolStripStatusLabel.Text = ""
        Return True

    End Function

    Private Function 日計表(ByVal 処理 As String) As Boolean
        syuDataSet.Clear()
        Dim DtR As DataRow = Nothing

        '*** 2024/07/21 日計表
        'とりあえず表示部分は30日分とした。
        'RPTファイル上でレポート詳細(2)の表示セクションが縦table5行分に対して、
        '枠罫線1行分で構成されている。
        For index As Integer = 1 To 30
            ' 日 is 0 and IndexNo runs from 1 to 30, giving the rows a fixed order for the layout.
            DtR = syuDataSet.tbl集計表_日計表.NewRow
            DtR("日") = 0
            DtR("IndexNo") = index
            syuDataSet.tbl集計表_日計表.Rows.Add(DtR)
        Next

        Dim CrRepDocument As ReportDocument
        ToolStripStatusLabel.Text = "日計表／レポート初期化中..."
        Application.DoEvents()
        CrRepDocument = New ReportDocument()
        With CrRepDocument
            .FileName = Report_Path & "R集計表（日計表）.rpt"
            .SetDataSource(syuDataSet)
            .Refresh()
            .SetParameterValue("月度（年号）", Date.Parse(M月度).ToString("gg", CI_jaJP))
            .SetParameterValue("月度（年）", "")
            .SetParameterValue("月度（月）", "")
            ' The 施術者名 value is the only master field this report receives.
            .SetParameterValue("施術者名", M施術者名)
            If 処理 = "印刷" Then
                印刷処理(CrRepDocument)
            Else
                CRレポート名 = "日計表"
                Using Frm As New Preview_Frm
                    Frm.CrystalReportViewer.ReportSource = CrRepDocument
                    Frm.CrystalReportViewer.Zoom(2)
                    Frm.ShowDialog(Me)
                    Frm.Dispose()
                End Using
            End If
        End With
        CrRepDocument.Dispose()
        CrRepDocument = Nothing

        ToolStripStatusLabel.Text = ""
        Return True

    End Function
#End Region

End Class
