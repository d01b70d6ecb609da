' Menu form for basic operations: each button passes a fixed name to Process_Start, and on closing
' the same twelve names are passed to Process_CloseMainWindow before the main menu is shown again.
' Escape and the back button both end in Me.Close, so they share one shutdown path through
' FormClosed. Other buttons open a support page in the browser, start a restore program and then
' close both forms, open a PDF manual from Exe_Path, or show a modal delete dialog.
Imports System
Imports System.Collections
Imports System.Diagnostics

Public Class 基本業務

    ''' <summary>
    ''' Copies the practitioner name from the main menu's label, so the main menu form must be
    ''' loaded before this form opens.
    ''' </summary>
    Private Sub 基本業務_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '***施術者名の表示
        lbl_施術者名.Text = メインメニュー.lbl_施術者名.Text

    End Sub

    '*****************************************************************************************
    '   キー入力処理
    '*****************************************************************************************
    Private Sub MyBase_KeyDown(ByVal Sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown

        ' Only Escape is handled; all other keys pass through unchanged.
        Select Case e.KeyCode
            '***ESCキーが押された場合。
            Case Keys.Escape
                ' Clicking the back button in code, rather than calling Close directly, keeps any
                ' change to the back handler in effect for the Escape key as well.
                Call Btn_戻る.PerformClick()
        End Select
    End Sub

    '###################################################################################
    '
    '   終了処理
    '
    '###################################################################################
    Private Sub MyBase_Frm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        'サブフォームも閉じる
        メインメニュー.Show()
        ' The name list must stay in step with the Process_Start calls in the button handlers; a
        ' name started below but missing here is not passed to Process_CloseMainWindow when this
        ' menu closes.
        Call Process_CloseMainWindow("M_機関登録")      'プロセス（タスク）状態を閉じる
        Call Process_CloseMainWindow("M_保険者番号")
        Call Process_CloseMainWindow("M_保険者番号（後高）")
        Call Process_CloseMainWindow("M_福祉番号")
        Call Process_CloseMainWindow("M_被保険者証記号")
        Call Process_CloseMainWindow("M_医師")
        Call Process_CloseMainWindow("M_傷病名")
        Call Process_CloseMainWindow("M_印刷設定")
        Call Process_CloseMainWindow("M_余白設定")
        Call Process_CloseMainWindow("M_料金参照")
        Call Process_CloseMainWindow("Z_患者コピー")
        Call Process_CloseMainWindow("Z_要加療期間確認")

        '戻る
        Me.Dispose()


    End Sub

    '###################################################################################
    '
    '   戻るボタン処理
    '
    '###################################################################################
    Private Sub Btn_戻る_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_戻る.Click
        ' Close raises FormClosed, where the main menu is shown again, the started names are
        ' closed and the form is disposed.
        Me.Close()
    End Sub

    '****************************************************************************************
    '   機関登録
    '****************************************************************************************
    Private Sub Btn_機関登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_機関登録.Click

        ' The buttons from here down to the care-period button each pass one fixed name to
        ' Process_Start; the same twelve names appear in the close list in FormClosed.
        Call Process_Start("M_機関登録")

    End Sub

    '****************************************************************************************
    '   保険者番号
    '****************************************************************************************
    Private Sub Btn_保険者番号_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_保険者番号.Click

        Call Process_Start("M_保険者番号")

    End Sub

    '****************************************************************************************
    '   保険者番号（後期高齢者）
    '****************************************************************************************
    Private Sub Btn_保険者番号後期_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_保険者番号後期.Click

        Call Process_Start("M_保険者番号（後高）")

    End Sub

    '****************************************************************************************
    '   福祉番号
    '****************************************************************************************
    Private Sub Btn_福祉番号_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_福祉番号.Click


        Call Process_Start("M_福祉番号")

    End Sub

    '****************************************************************************************
    '   被保険者記号番号
    '****************************************************************************************
    Private Sub Btn_被保険者証記号_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_被保険者証記号.Click


        Call Process_Start("M_被保険者証記号")

    End Sub

    '****************************************************************************************
    '   同意医師
    '****************************************************************************************
    Private Sub Btn_同意医師_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_同意医師.Click


        Call Process_Start("M_医師")

    End Sub

    '****************************************************************************************
    '   傷病名
    '****************************************************************************************
    Private Sub Btn_傷病名_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_傷病名.Click


        Call Process_Start("M_傷病名")

    End Sub

    '****************************************************************************************
    '   印刷設定
    '****************************************************************************************
    Private Sub Btn_印刷設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_印刷設定.Click


        Call Process_Start("M_印刷設定")


    End Sub

    '****************************************************************************************
    '   余白設定
    '****************************************************************************************
    Private Sub Btn_余白設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_余白設定.Click


        Call Process_Start("M_余白設定")


    End Sub

    '****************************************************************************************
    '   料金体系参照
    '****************************************************************************************
    Private Sub Btn_料金参照_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_料金参照.Click


        Call Process_Start("M_料金参照")

    End Sub


    '****************************************************************************************
    '   患者コピー
    '****************************************************************************************
    Private Sub Btn_患者コピー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_患者コピー.Click


        ' The two names starting with Z_ are also in the close list, so they are closed together
        ' with the M_ names.
        Call Process_Start("Z_患者コピー")


    End Sub

    '****************************************************************************************
    '   要加療期間確認
    '****************************************************************************************
    Private Sub Btn_要加療期間_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_要加療期間.Click


        Call Process_Start("Z_要加療期間確認")


    End Sub

    '****************************************************************************************
    '   リモートサポートを受ける
    '****************************************************************************************
    Private Sub Btn_リモート_Click(sender As Object, e As EventArgs) Handles Btn_リモート.Click
        ' Button2 is the default, so pressing Enter answers No and nothing opens unless the user
        ' picks Yes.
        If MessageBox.Show("リモートサポートを受けるには、インターネット接続が必要です。" & vbCrLf &
                           "ホームページを開いてもよろしいですか？", "リモートサポート",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            Exit Sub
        Else
            ' Lets the message box finish repainting away before the browser launch begins.
            Application.DoEvents()
            Dim cmdLine As String = "http://www.support-vendor.example/remote/remote_support.html"
            ' A bare web address passed to Process.Start depends on shell execution to open it in
            ' the default browser.
            System.Diagnostics.Process.Start(cmdLine)
        End If
    End Sub

    '****************************************************************************************
    '   システム復元
    '****************************************************************************************
    Private Sub Btn_システム復元_Click(sender As Object, e As EventArgs) Handles Btn_システム復元.Click
        ' No default button is set here, so Enter picks the first button, Yes.
        If MessageBox.Show("「システム復元」を実行するには、" & vbCrLf &
                           "鍼フォニーシステムを終了する必要はあります。" & vbCrLf &
                           "「システム復元」を実行してもよろしいですか？", "システム復元",
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        Else
            Application.DoEvents()
            ' The program path is built from the folder in SRe_Path; nothing checks that the file
            ' exists, so a wrong path shows up as an exception from Process.Start.
            Dim cmdLine As String = SRe_Path & "\Z_システム復元.exe"
            System.Diagnostics.Process.Start(cmdLine)
            ' Closing this form first runs FormClosed, which shows the main menu again and closes
            ' the started names; the next line then closes the main menu, so the restore program
            ' runs with both menus gone.
            Me.Close()
            メインメニュー.Close()
        End If

    End Sub

    '****************************************************************************************
    '   使用説明書
    '****************************************************************************************
    Private Sub Btn_使用説明書_Click(sender As Object, e As EventArgs) Handles Btn_使用説明書.Click

        Dim proStartInfo As ProcessStartInfo = New ProcessStartInfo()
        Dim proSample As Process = New Process()
        Dim arrList As ArrayList = New ArrayList()

        ' Only InvalidOperationException and Win32Exception are caught and shown in a message box;
        ' any other exception goes up to the caller.
        Try
            'ソフトを起動します。

            proStartInfo.FileName = Exe_Path & "\使用説明書.pdf"

            ' The file name is a PDF, not an executable, so the launch relies on the shell finding
            ' the program associated with that file type.
            proStartInfo.CreateNoWindow = False

            ' Asks for the launched viewer to open in a normal-sized window.
            proStartInfo.WindowStyle = ProcessWindowStyle.Normal

            proSample.StartInfo = proStartInfo

            ' A missing file or a missing PDF viewer surfaces here as a Win32Exception and is
            ' reported by the handler below.
            proSample.Start()


        Catch ioe As InvalidOperationException
            ' The exception text is added after a fixed line so the user sees what went wrong when
            ' the manual does not open.
            MessageBox.Show("エラーが発生しました。確認して下さい" & vbCrLf & ioe.Message, "使用説明書",
                                  MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch w32e As System.ComponentModel.Win32Exception
            MessageBox.Show("エラーが発生しました。確認して下さい" & vbCrLf & w32e.Message, "使用説明書",
                                  MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Shows the data-delete dialog modally with this form as owner, so this menu stays blocked
    ''' until the dialog closes.
    ''' </summary>
    Private Sub Btn_データ削除_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Btn_データ削除.Click
        ' The Using block disposes the dialog on every exit path, including an exception thrown
        ' from ShowDialog.
        Using データ削除Dialog As New データ削除Dialog

            データ削除Dialog.ShowDialog(Me)
            データ削除Dialog.Dispose()

        End Using
    End Sub


End Class
