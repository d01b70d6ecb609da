' The dialog lets the user pick a drive to back up to and copies the whole system folder there,
' keeping a rotating set of three backup generations. Load fills the combo box using DriveInfo and
' leaves out the system drive and optical drives. It then reads the BACKUP/DRIVE key from the INI
' file to preselect the drive used last time. The backup button checks the selection, moves
' old-named folders into the new layout, rotates the existing generations and copies SYS_Path. It
' then writes the chosen drive letter back to the INI file. BKドライブ名 carries that drive letter
' between Load and the backup step.
Imports System.Text
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Public Class バックアップDialog
    ''' <summary>
    ''' Holds a single drive letter, with no colon. It is empty until Load reads the INI file and is
    ''' replaced after a successful backup.
    ''' </summary>
    Public BKドライブ名 As String = ""

    Private Sub バックアップ_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ToolStripStatusLabel.Text = "ドライブ情報取得中...しばらくお待ち下さい"
        ' DoEvents lets the status label repaint before drive enumeration, which can take a while.
        Application.DoEvents()

        'ドライブ一覧を取得する 
        For Each d As System.IO.DriveInfo In System.IO.DriveInfo.GetDrives
            Dim drivetype As String = ""
            Select Case d.DriveType
                Case IO.DriveType.CDRom
                    drivetype = "CD-ROM,DVD-ROM"
                Case IO.DriveType.Fixed
                    drivetype = "ローカルディスク(" + d.VolumeLabel + ")"
                Case IO.DriveType.Network
                    drivetype = "ネットワークドライブ"
                Case IO.DriveType.Ram
                    drivetype = "RAMディスク"
                Case IO.DriveType.Removable
                    drivetype = "リムーバブルディスク"
                Case IO.DriveType.Unknown
                    drivetype = "不明"
            End Select
            'システムのあるドライブは除外
            If SYS_Path.Substring(0, 1) = d.Name.Substring(0, 1) Then
                drivetype = ""
            End If
            'DVD-ROMなどの除外
            If d.DriveType = IO.DriveType.CDRom Then
                drivetype = ""
            End If
            If Not String.IsNullOrEmpty(drivetype) Then
                ' Items look like "D：リムーバブルディスク". The code elsewhere takes the first character of
                ' an item as the drive letter, so this format must keep the letter first.
                Cmb_ドライブ.Items.Add(d.Name.Substring(0, 1) + "：" + drivetype)
            End If
        Next

        Me.ToolStripStatusLabel.Text = "ドライブ情報設定中...しばらくお待ち下さい"
        Application.DoEvents()

        Dim IniBKドライブ As New StringBuilder
        'INIのシンボル名称
        'BACKUP = バックアップ
        '             DRIVE    = 前回のバックアップドライブ
        IniBKドライブ.Capacity = 10
        GetPrivateProfileString("BACKUP", "DRIVE", "", IniBKドライブ, IniBKドライブ.Capacity, 環境INI_Path)
        ' An empty result shows an error, but loading continues. The remembered drive then stays
        ' empty and nothing is preselected.
        If String.IsNullOrEmpty(IniBKドライブ.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        BKドライブ名 = IniBKドライブ.ToString
        If Not String.IsNullOrEmpty(BKドライブ名) Then
            Dim 一致 As Boolean = False
            ' Each item is selected in turn and its first character is compared with the stored
            ' letter. With items "D：…" and "E：…" and a stored "E", the loop stops with index 1
            ' selected. If nothing matches, the selection is cleared.
            For i As Integer = 0 To Cmb_ドライブ.Items.Count - 1
                Cmb_ドライブ.SelectedIndex = i
                If Cmb_ドライブ.Text.Substring(0, 1) = BKドライブ名 Then
                    一致 = True
                    Exit For
                End If
            Next
            If Not 一致 Then Cmb_ドライブ.SelectedIndex = -1
        End If

        Me.ToolStripStatusLabel.Text = ""

    End Sub

    Private Sub バックアップ_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' The first Escape press from another control moves focus to the combo box. Escape
                ' closes the dialog only when focus is already there.
                If ActiveControl Is Cmb_ドライブ Then
                    'フォーカスがコンボボックスの時,ESCキー処理（画面を閉じる）
                    Me.Close()
                Else
                    'コンボボックスにフォーカス設定
                    Cmb_ドライブ.Focus()
                End If
            Case Keys.Enter
                ' Marking the key as handled stops the default Enter behaviour. Focus then moves
                ' forward in tab order and wraps around at the end.
                e.Handled = True
                Me.SelectNextControl(ActiveControl, True, True, True, True)
        End Select
    End Sub
    Private Sub バックアップDialog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        MyBase.Dispose()
    End Sub

    Private Sub Btn_ESC_Click(sender As Object, e As EventArgs) Handles Btn_ESC.Click
        'ESC処理（画面を閉じる）
        Me.Close()
    End Sub

    Private Sub Btn_BUp_Click(sender As Object, e As EventArgs) Handles Btn_BUp.Click
        If MessageBox.Show("バックアップを開始しますが、よろしいですか？", "バックアップ", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Cmb_ドライブ.Focus()
            Exit Sub
        End If

        ' An index of -1 means Load found no match for the stored drive and the user has not
        ' chosen one.
        If Cmb_ドライブ.SelectedIndex = -1 Then
            MessageBox.Show("バックアップ先を確認して下さい", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Cmb_ドライブ.Focus()
            Exit Sub
        End If

        Dim targetFolder As String
        ' The first character of the item is the drive letter, so "E：…" gives a backup folder
        ' under E:\.
        targetFolder = Cmb_ドライブ.SelectedItem.ToString.Substring(0, 1) & ":\Symphony BackUp"

        Try
        If Not System.IO.Directory.Exists(targetFolder) Then
            My.Computer.FileSystem.CreateDirectory(targetFolder)
        End If

        Dim fsSource As String

        fsSource = targetFolder & "\" & "Symphony.BK"

        Dim BKpath As String
        BKpath = Cmb_ドライブ.SelectedItem.ToString.Substring(0, 1) & ":\"

        '旧フォルダー（鍼フォニー.net.BK）がある場合は、-->以下でリネームする

        '                                            -->鍼フォニー.net.BK1
        '                                             -->鍼フォニー.net.BK2

        If System.IO.Directory.Exists(BKpath + "鍼フォニー.net.BK") Then
            ' Folders with the old names at the drive root are moved into the new layout,
            ' overwriting existing ones. This runs before the rotation so that they take part in
            ' it.
            My.Computer.FileSystem.MoveDirectory(BKpath + "鍼フォニー.net.BK", fsSource, True)
        End If
        If System.IO.Directory.Exists(BKpath + "鍼フォニー.net.BK1") Then
            My.Computer.FileSystem.MoveDirectory(BKpath + "鍼フォニー.net.BK1", fsSource & "1", True)
        End If
        If System.IO.Directory.Exists(BKpath + "鍼フォニー.net.BK2") Then
            My.Computer.FileSystem.MoveDirectory(BKpath + "鍼フォニー.net.BK2", fsSource & "2", True)
        End If

            ' The order matters: BK2 is deleted first, then BK1 becomes BK2, then BK becomes BK1,
            ' so each rename target is already free. This keeps the current copy plus two older
            ' generations.
            Me.ToolStripStatusLabel.Text = "バックアップ履歴　削除中...しばらくお待ちください"
            Application.DoEvents()
            'Symphony.BK2があればすべて消す
            If System.IO.Directory.Exists(fsSource & "2") Then
                My.Computer.FileSystem.DeleteDirectory(fsSource & "2", _
                                                       UIOption.OnlyErrorDialogs, _
                                                       RecycleOption.DeletePermanently, _
                                                       UICancelOption.DoNothing)
            End If
            'Symphony.BK1があればBK2に変更
            If System.IO.Directory.Exists(fsSource & "1") Then
                ' RenameDirectory takes only the new name, so the folder is renamed inside the
                ' same parent folder.
                My.Computer.FileSystem.RenameDirectory(fsSource & "1", "Symphony.BK2")
            End If
            'Symphony.BKがあればBK1に変更
            If System.IO.Directory.Exists(fsSource) Then
                My.Computer.FileSystem.RenameDirectory(fsSource, "Symphony.BK1")
            End If

            Me.ToolStripStatusLabel.Text = "バックアップ 実行中...しばらくお待ちください"
            Application.DoEvents()
            ' The entire SYS_Path tree is copied into the now-free BK folder, with overwrite
            ' enabled.
            My.Computer.FileSystem.CopyDirectory(SYS_Path, fsSource, True)

        Catch ex As Exception
            ' A failure in the move, rotation or copy steps stops here, and the INI file is not
            ' updated. Any rotation steps already completed are not undone.
            MessageBox.Show("エラーが発生しました。" + _
                            "バックアップ処理を中断します。" + ControlChars.CrLf + _
                            ex.Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.ToolStripStatusLabel.Text = "バックアップ エラー中断しました..."
            Exit Sub
        End Try

        BKドライブ名 = Cmb_ドライブ.SelectedItem.ToString.Substring(0, 1)

        'INIの更新
        Me.ToolStripStatusLabel.Text = "INIファイル（BACKUP・DRIVE)変更中..."
        w_RC = -1
        w_RC = WritePrivateProfileString("BACKUP", "DRIVE", BKドライブ名, 環境INI_Path)
        ' WritePrivateProfileString returns zero on failure. In that case the dialog stays open
        ' and no completion message is shown.
        If w_RC = 0 Then
            MessageBox.Show("バックアップ(INIファイル更新)にてエラーが発生しました。", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Me.ToolStripStatusLabel.Text = ""

        MessageBox.Show("バックアップが完了しました。", "バックアップ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The dialog closes only after both the copy and the INI update have succeeded.
        Me.Close()

    End Sub

End Class
