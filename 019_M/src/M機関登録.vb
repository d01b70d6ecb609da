' Prepares this registration form for input. Load checks the setup path, reads the data source
' name from the INI file, opens two OLE DB connections with commands held in shared variables, and
' hooks Enter and TextChanged handlers onto the text boxes. Load also shows and hides the 施術者シート
' form once while it is invisible. Shown runs after Load, so it can rely on Cmd being open when it
' reads 県番号 into Z県番号 and fills both 県外番号 combo boxes. Any setup failure shows a message and ends
' the whole process.
Imports System.Text
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class M機関登録
    Inherits System.Windows.Forms.Form

#Region "定数・変数定義"
    ''' <summary>
    ''' Set in Shown from the first row of M_管理, and stays Nothing when that table has no rows.
    ''' </summary>
    Private Z県番号 As String  '個別制御を掛けるかどうか・県番号保持
#End Region

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub M機関登録_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' In high contrast mode, selection colours follow the system highlight colours.
        If SystemInformation.HighContrast Then
            選択BackColor = SystemColors.Highlight
            選択ForeColor = SystemColors.HighlightText
        End If

        ' The form is shown and repainted before the slow setup, so the status label's progress
        ' text is visible while Load runs on the UI thread.
        Me.Show()
        Application.DoEvents()

        ' End follows Close because Close alone would not stop the rest of Load from running.
        If GetAppPath() = -1 Then
            MessageBox.Show("セットアップパスが取得できません。", "セットアップ情報 不正", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.Close()
            End
        End If

        StatusBarLabel.Text = "INIファイル（DATA SOURCE） 読み込み中..."
        Application.DoEvents()

        Dim sb As New StringBuilder
        ' The capacity is passed as the buffer size, so GetPrivateProfileString keeps at most 9
        ' characters of NAME plus its terminator. A missing key returns the empty default and is
        ' treated as failure.
        sb.Capacity = 10
        GetPrivateProfileString("DATASOURCE", "NAME", "", sb, sb.Capacity, 環境INI_Path)
        If String.IsNullOrEmpty(sb.ToString) Then
            MessageBox.Show("INIファイル初期化に失敗しました。", "初期化失敗", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.Close()
            End
        End If

        StatusBarLabel.Text = "データベース接続中..."
        Application.DoEvents()

        Try
            ' The data file path is DATA_Path, then the INI NAME, then the file name; NAME "01"
            ' gives DATA_Path & "01\鍼フォニー.dat". A failure opening either connection lands in the
            ' same handler.
            Cnn = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & DATA_Path & sb.ToString & "\鍼フォニー.dat;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            Cnn.Open()
            Cmd = Cnn.CreateCommand()
            CnnZ = New OleDbConnection("PROVIDER=Microsoft.ACE.OLEDB.12.0;DATA SOURCE=" & ZIP_Path & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
            CnnZ.Open()
            CmdZ = CnnZ.CreateCommand()
        Catch ex As Exception
            MessageBox.Show("エラーが発生しました。システムは強制終了します。" & vbCrLf & "（" & ex.Message & "）", "エラー報告", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Me.Close()
            End
        End Try

        StatusBarLabel.Text = "コントロール調整中..."
        Application.DoEvents()

        ' Only the direct children of the four panels are wired; text boxes inside nested
        ' containers get no Enter handler.
        For Each ctl As Control In Panel.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
            End If
        Next
        For Each ctl As Control In Panel_委任人.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
            End If
        Next
        For Each ctl As Control In Panel_金融機関.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
            End If
        Next
        For Each ctl As Control In Panel_代理人.Controls
            If TypeOf ctl Is TextBox Then
                AddHandler ctl.Enter, AddressOf TextBox_Enter
            End If
        Next

        AddHandler 会員番号.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 施術所名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 施術所カナ.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 施術者名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 施術者カナ.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 所在地.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 委任人名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 委任人_住所.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 金融機関名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 支店名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 口座名義人.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 口座名義人カナ.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_住所.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_金融機関名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_支店名.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_口座名義人.TextChanged, AddressOf TextBox_TextChanged
        AddHandler 代理人_口座名義人カナ.TextChanged, AddressOf TextBox_TextChanged

        ' TopMost keeps this form in front while the hidden sheet is briefly created.
        Me.TopMost = True
        StatusBarLabel.Text = " 従事施術者シート調整中...しばらくお待ち下さい"
        Application.DoEvents()
        F施術者シート.ShowInTaskbar = False
        ' Opacity 0 keeps the one-time Show from flashing the sheet on screen.
        F施術者シート.Opacity = 0
        F施術者シート.Show()
        ' Taskbar visibility is restored before Hide: Mono remakes the window when it changes and
        ' shows it again even when hidden.
        F施術者シート.ShowInTaskbar = True
        F施術者シート.Hide()
        ' Opacity must be restored here, or later Show calls would open an invisible window.
        F施術者シート.Opacity = 1
        Me.TopMost = False
    End Sub

    Private Sub M機関登録_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Only the first row is read, even if M_管理 holds more.
        Cmd.CommandText = "SELECT 県番号 FROM [M_管理]"
        Rdr = Cmd.ExecuteReader()
        If Rdr.HasRows Then
            Rdr.Read()
            Z県番号 = Rdr("県番号").ToString
        End If
        Rdr.Close()

        Cmd.CommandText = "SELECT * FROM [M_県番号]"
        Rdr = Cmd.ExecuteReader()
        ' Both combo boxes receive the same "番号:名" entries in reader order.
        Do While Rdr.Read
            県外番号1.Items.Add(Rdr("県番号") & ":" & Rdr("県名"))
            県外番号2.Items.Add(Rdr("県番号") & ":" & Rdr("県名"))
        Loop
        Rdr.Close()

        'コンボボックス初期化
        処理区分.SelectedIndex = 0

        StatusBarLabel.Text = ""
    End Sub

End Class
