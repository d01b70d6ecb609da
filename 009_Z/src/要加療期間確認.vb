' Sets up the form when it loads. It applies a high-contrast selection colour if needed, shows the
' form at once, then attaches shared event handlers to twenty rows of controls held in the Ctrl_
' arrays. The loop reads those arrays, so it runs only after GetCtrlIndex has been called.
Partial Public Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------------------------------------------
    ' フォームロード
    '
    '---------------------------------------------------------------------------------------
    Private Sub MyBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-- ハイコントラスト --
        If SystemInformation.HighContrast Then
            選択BackColor = SystemColors.Highlight
        End If

        ' Showing the form and pumping pending messages lets it draw before the handler setup
        ' continues.
        Me.Show()
        Application.DoEvents()

        '-- コントロールインデックス取得 --
        Call GetCtrlIndex()

        '-- イベント設定 --
        For i As Integer = 0 To 19
            ' Rows are indexed 0 to 19, and each row's checkbox gets focus, check-change and key
            ' handlers.
            AddHandler Ctrl_許可(i).Enter, AddressOf TextBox_Enter
            AddHandler Ctrl_許可(i).Leave, AddressOf TextBox_Leave
            AddHandler Ctrl_許可(i).CheckedChanged, AddressOf ckb_許可_CheckedChanged
            ' A click on any of the eight cells in a row goes to the same handler, which gets the
            ' clicked control as sender.
            AddHandler Ctrl_ID(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_患者名(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_前回交付(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_月平均(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_頻回(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_期間S(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_期間E(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_不正(i).Click, AddressOf lbl_患者ID_Click
            AddHandler Ctrl_許可(i).PreviewKeyDown, AddressOf ckb_許可_PreviewKeyDown
        Next

    End Sub

End Class
