Partial Public Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.VScrollBar = New System.Windows.Forms.VScrollBar()
        Me.lbl_行00 = New System.Windows.Forms.Label()
        Me.lbl_行01 = New System.Windows.Forms.Label()
        Me.lbl_行02 = New System.Windows.Forms.Label()
        Me.lbl_行03 = New System.Windows.Forms.Label()
        Me.lbl_行04 = New System.Windows.Forms.Label()
        Me.lbl_行05 = New System.Windows.Forms.Label()
        Me.lbl_行06 = New System.Windows.Forms.Label()
        Me.lbl_行07 = New System.Windows.Forms.Label()
        Me.lbl_行08 = New System.Windows.Forms.Label()
        Me.lbl_行09 = New System.Windows.Forms.Label()
        Me.lbl_行10 = New System.Windows.Forms.Label()
        Me.lbl_行11 = New System.Windows.Forms.Label()
        Me.lbl_行12 = New System.Windows.Forms.Label()
        Me.lbl_行13 = New System.Windows.Forms.Label()
        Me.lbl_行14 = New System.Windows.Forms.Label()
        Me.lbl_行15 = New System.Windows.Forms.Label()
        Me.lbl_行16 = New System.Windows.Forms.Label()
        Me.lbl_行17 = New System.Windows.Forms.Label()
        Me.lbl_行18 = New System.Windows.Forms.Label()
        Me.lbl_行19 = New System.Windows.Forms.Label()
        Me.lbl_患者ID00 = New System.Windows.Forms.Label()
        Me.lbl_患者ID01 = New System.Windows.Forms.Label()
        Me.lbl_患者ID02 = New System.Windows.Forms.Label()
        Me.lbl_患者ID03 = New System.Windows.Forms.Label()
        Me.lbl_患者ID04 = New System.Windows.Forms.Label()
        Me.lbl_患者ID05 = New System.Windows.Forms.Label()
        Me.lbl_患者ID06 = New System.Windows.Forms.Label()
        Me.lbl_患者ID07 = New System.Windows.Forms.Label()
        Me.lbl_患者ID08 = New System.Windows.Forms.Label()
        Me.lbl_患者ID09 = New System.Windows.Forms.Label()
        Me.lbl_患者ID10 = New System.Windows.Forms.Label()
        Me.lbl_患者ID11 = New System.Windows.Forms.Label()
        Me.lbl_患者ID12 = New System.Windows.Forms.Label()
        Me.lbl_患者ID13 = New System.Windows.Forms.Label()
        Me.lbl_患者ID14 = New System.Windows.Forms.Label()
        Me.lbl_患者ID15 = New System.Windows.Forms.Label()
        Me.lbl_患者ID16 = New System.Windows.Forms.Label()
        Me.lbl_患者ID17 = New System.Windows.Forms.Label()
        Me.lbl_患者ID18 = New System.Windows.Forms.Label()
        Me.lbl_患者ID19 = New System.Windows.Forms.Label()
        Me.lbl_患者名00 = New System.Windows.Forms.Label()
        Me.lbl_患者名01 = New System.Windows.Forms.Label()
        Me.lbl_患者名02 = New System.Windows.Forms.Label()
        Me.lbl_患者名03 = New System.Windows.Forms.Label()
        Me.lbl_患者名04 = New System.Windows.Forms.Label()
        Me.lbl_患者名05 = New System.Windows.Forms.Label()
        Me.lbl_患者名06 = New System.Windows.Forms.Label()
        Me.lbl_患者名07 = New System.Windows.Forms.Label()
        Me.lbl_患者名08 = New System.Windows.Forms.Label()
        Me.lbl_患者名09 = New System.Windows.Forms.Label()
        Me.lbl_患者名10 = New System.Windows.Forms.Label()
        Me.lbl_患者名11 = New System.Windows.Forms.Label()
        Me.lbl_患者名12 = New System.Windows.Forms.Label()
        Me.lbl_患者名13 = New System.Windows.Forms.Label()
        Me.lbl_患者名14 = New System.Windows.Forms.Label()
        Me.lbl_患者名15 = New System.Windows.Forms.Label()
        Me.lbl_患者名16 = New System.Windows.Forms.Label()
        Me.lbl_患者名17 = New System.Windows.Forms.Label()
        Me.lbl_患者名18 = New System.Windows.Forms.Label()
        Me.lbl_患者名19 = New System.Windows.Forms.Label()
        Me.lbl_前回交付00 = New System.Windows.Forms.Label()
        Me.lbl_前回交付01 = New System.Windows.Forms.Label()
        Me.lbl_前回交付02 = New System.Windows.Forms.Label()
        Me.lbl_前回交付03 = New System.Windows.Forms.Label()
        Me.lbl_前回交付04 = New System.Windows.Forms.Label()
        Me.lbl_前回交付05 = New System.Windows.Forms.Label()
        Me.lbl_前回交付06 = New System.Windows.Forms.Label()
        Me.lbl_前回交付07 = New System.Windows.Forms.Label()
        Me.lbl_前回交付08 = New System.Windows.Forms.Label()
        Me.lbl_前回交付09 = New System.Windows.Forms.Label()
        Me.lbl_前回交付10 = New System.Windows.Forms.Label()
        Me.lbl_前回交付11 = New System.Windows.Forms.Label()
        Me.lbl_前回交付12 = New System.Windows.Forms.Label()
        Me.lbl_前回交付13 = New System.Windows.Forms.Label()
        Me.lbl_前回交付14 = New System.Windows.Forms.Label()
        Me.lbl_前回交付15 = New System.Windows.Forms.Label()
        Me.lbl_前回交付16 = New System.Windows.Forms.Label()
        Me.lbl_前回交付17 = New System.Windows.Forms.Label()
        Me.lbl_前回交付18 = New System.Windows.Forms.Label()
        Me.lbl_前回交付19 = New System.Windows.Forms.Label()
        Me.lbl_月平均00 = New System.Windows.Forms.Label()
        Me.lbl_月平均01 = New System.Windows.Forms.Label()
        Me.lbl_月平均02 = New System.Windows.Forms.Label()
        Me.lbl_月平均03 = New System.Windows.Forms.Label()
        Me.lbl_月平均04 = New System.Windows.Forms.Label()
        Me.lbl_月平均05 = New System.Windows.Forms.Label()
        Me.lbl_月平均06 = New System.Windows.Forms.Label()
        Me.lbl_月平均07 = New System.Windows.Forms.Label()
        Me.lbl_月平均08 = New System.Windows.Forms.Label()
        Me.lbl_月平均09 = New System.Windows.Forms.Label()
        Me.lbl_月平均10 = New System.Windows.Forms.Label()
        Me.lbl_月平均11 = New System.Windows.Forms.Label()
        Me.lbl_月平均12 = New System.Windows.Forms.Label()
        Me.lbl_月平均13 = New System.Windows.Forms.Label()
        Me.lbl_月平均14 = New System.Windows.Forms.Label()
        Me.lbl_月平均15 = New System.Windows.Forms.Label()
        Me.lbl_月平均16 = New System.Windows.Forms.Label()
        Me.lbl_月平均17 = New System.Windows.Forms.Label()
        Me.lbl_月平均18 = New System.Windows.Forms.Label()
        Me.lbl_月平均19 = New System.Windows.Forms.Label()
        Me.lbl_頻回00 = New System.Windows.Forms.Label()
        Me.lbl_頻回01 = New System.Windows.Forms.Label()
        Me.lbl_頻回02 = New System.Windows.Forms.Label()
        Me.lbl_頻回03 = New System.Windows.Forms.Label()
        Me.lbl_頻回04 = New System.Windows.Forms.Label()
        Me.lbl_頻回05 = New System.Windows.Forms.Label()
        Me.lbl_頻回06 = New System.Windows.Forms.Label()
        Me.lbl_頻回07 = New System.Windows.Forms.Label()
        Me.lbl_頻回08 = New System.Windows.Forms.Label()
        Me.lbl_頻回09 = New System.Windows.Forms.Label()
        Me.lbl_頻回10 = New System.Windows.Forms.Label()
        Me.lbl_頻回11 = New System.Windows.Forms.Label()
        Me.lbl_頻回12 = New System.Windows.Forms.Label()
        Me.lbl_頻回13 = New System.Windows.Forms.Label()
        Me.lbl_頻回14 = New System.Windows.Forms.Label()
        Me.lbl_頻回15 = New System.Windows.Forms.Label()
        Me.lbl_頻回16 = New System.Windows.Forms.Label()
        Me.lbl_頻回17 = New System.Windows.Forms.Label()
        Me.lbl_頻回18 = New System.Windows.Forms.Label()
        Me.lbl_頻回19 = New System.Windows.Forms.Label()
        Me.lbl_期間S00 = New System.Windows.Forms.Label()
        Me.lbl_期間S01 = New System.Windows.Forms.Label()
        Me.lbl_期間S02 = New System.Windows.Forms.Label()
        Me.lbl_期間S03 = New System.Windows.Forms.Label()
        Me.lbl_期間S04 = New System.Windows.Forms.Label()
        Me.lbl_期間S05 = New System.Windows.Forms.Label()
        Me.lbl_期間S06 = New System.Windows.Forms.Label()
        Me.lbl_期間S07 = New System.Windows.Forms.Label()
        Me.lbl_期間S08 = New System.Windows.Forms.Label()
        Me.lbl_期間S09 = New System.Windows.Forms.Label()
        Me.lbl_期間S10 = New System.Windows.Forms.Label()
        Me.lbl_期間S11 = New System.Windows.Forms.Label()
        Me.lbl_期間S12 = New System.Windows.Forms.Label()
        Me.lbl_期間S13 = New System.Windows.Forms.Label()
        Me.lbl_期間S14 = New System.Windows.Forms.Label()
        Me.lbl_期間S15 = New System.Windows.Forms.Label()
        Me.lbl_期間S16 = New System.Windows.Forms.Label()
        Me.lbl_期間S17 = New System.Windows.Forms.Label()
        Me.lbl_期間S18 = New System.Windows.Forms.Label()
        Me.lbl_期間S19 = New System.Windows.Forms.Label()
        Me.lbl_期間E00 = New System.Windows.Forms.Label()
        Me.lbl_期間E01 = New System.Windows.Forms.Label()
        Me.lbl_期間E02 = New System.Windows.Forms.Label()
        Me.lbl_期間E03 = New System.Windows.Forms.Label()
        Me.lbl_期間E04 = New System.Windows.Forms.Label()
        Me.lbl_期間E05 = New System.Windows.Forms.Label()
        Me.lbl_期間E06 = New System.Windows.Forms.Label()
        Me.lbl_期間E07 = New System.Windows.Forms.Label()
        Me.lbl_期間E08 = New System.Windows.Forms.Label()
        Me.lbl_期間E09 = New System.Windows.Forms.Label()
        Me.lbl_期間E10 = New System.Windows.Forms.Label()
        Me.lbl_期間E11 = New System.Windows.Forms.Label()
        Me.lbl_期間E12 = New System.Windows.Forms.Label()
        Me.lbl_期間E13 = New System.Windows.Forms.Label()
        Me.lbl_期間E14 = New System.Windows.Forms.Label()
        Me.lbl_期間E15 = New System.Windows.Forms.Label()
        Me.lbl_期間E16 = New System.Windows.Forms.Label()
        Me.lbl_期間E17 = New System.Windows.Forms.Label()
        Me.lbl_期間E18 = New System.Windows.Forms.Label()
        Me.lbl_期間E19 = New System.Windows.Forms.Label()
        Me.lbl_不正00 = New System.Windows.Forms.Label()
        Me.lbl_不正01 = New System.Windows.Forms.Label()
        Me.lbl_不正02 = New System.Windows.Forms.Label()
        Me.lbl_不正03 = New System.Windows.Forms.Label()
        Me.lbl_不正04 = New System.Windows.Forms.Label()
        Me.lbl_不正05 = New System.Windows.Forms.Label()
        Me.lbl_不正06 = New System.Windows.Forms.Label()
        Me.lbl_不正07 = New System.Windows.Forms.Label()
        Me.lbl_不正08 = New System.Windows.Forms.Label()
        Me.lbl_不正09 = New System.Windows.Forms.Label()
        Me.lbl_不正10 = New System.Windows.Forms.Label()
        Me.lbl_不正11 = New System.Windows.Forms.Label()
        Me.lbl_不正12 = New System.Windows.Forms.Label()
        Me.lbl_不正13 = New System.Windows.Forms.Label()
        Me.lbl_不正14 = New System.Windows.Forms.Label()
        Me.lbl_不正15 = New System.Windows.Forms.Label()
        Me.lbl_不正16 = New System.Windows.Forms.Label()
        Me.lbl_不正17 = New System.Windows.Forms.Label()
        Me.lbl_不正18 = New System.Windows.Forms.Label()
        Me.lbl_不正19 = New System.Windows.Forms.Label()
        Me.ckb_許可00 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可01 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可02 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可03 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可04 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可05 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可06 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可07 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可08 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可09 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可10 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可11 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可12 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可13 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可14 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可15 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可16 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可17 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可18 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可19 = New System.Windows.Forms.CheckBox()
        Me.lbl_許可00 = New System.Windows.Forms.Label()
        Me.lbl_許可01 = New System.Windows.Forms.Label()
        Me.lbl_許可02 = New System.Windows.Forms.Label()
        Me.lbl_許可03 = New System.Windows.Forms.Label()
        Me.lbl_許可04 = New System.Windows.Forms.Label()
        Me.lbl_許可05 = New System.Windows.Forms.Label()
        Me.lbl_許可06 = New System.Windows.Forms.Label()
        Me.lbl_許可07 = New System.Windows.Forms.Label()
        Me.lbl_許可08 = New System.Windows.Forms.Label()
        Me.lbl_許可09 = New System.Windows.Forms.Label()
        Me.lbl_許可10 = New System.Windows.Forms.Label()
        Me.lbl_許可11 = New System.Windows.Forms.Label()
        Me.lbl_許可12 = New System.Windows.Forms.Label()
        Me.lbl_許可13 = New System.Windows.Forms.Label()
        Me.lbl_許可14 = New System.Windows.Forms.Label()
        Me.lbl_許可15 = New System.Windows.Forms.Label()
        Me.lbl_許可16 = New System.Windows.Forms.Label()
        Me.lbl_許可17 = New System.Windows.Forms.Label()
        Me.lbl_許可18 = New System.Windows.Forms.Label()
        Me.lbl_許可19 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 616)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(950, 23)
        Me.StatusStrip.TabIndex = 61
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.Font = New System.Drawing.Font("メイリオ", 9!)
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(116, 18)
        Me.StatusBarLabel.Text = "要加療期間確認　起動中..."
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.ToolStripSeparator2})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(950, 40)
        Me.ToolStrip見出.TabIndex = 81
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "要加療期間 確認"
        '
        'lbl_当月度
        '
        Me.lbl_当月度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!)
        Me.lbl_当月度.ForeColor = System.Drawing.Color.White
        Me.lbl_当月度.Name = "lbl_当月度"
        Me.lbl_当月度.Text = "[ 月度 ]"
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!)
        Me.Btn_ESC.ForeColor = System.Drawing.Color.White
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.Text = " 終   了 "
        '
        'Btn_F12
        '
        Me.Btn_F12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_F12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!)
        Me.Btn_F12.ForeColor = System.Drawing.Color.White
        Me.Btn_F12.Name = "Btn_F12"
        Me.Btn_F12.Text = "保 存 F12"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'VScrollBar
        '
        Me.VScrollBar.LargeChange = 20
        Me.VScrollBar.Location = New System.Drawing.Point(910, 91)
        Me.VScrollBar.Maximum = 999
        Me.VScrollBar.Name = "VScrollBar"
        Me.VScrollBar.Size = New System.Drawing.Size(22, 500)
        Me.VScrollBar.TabIndex = 80
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 25)
        Me.Label4.TabIndex = 100
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(61, 65)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 25)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "患者ID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(122, 65)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(180, 25)
        Me.Label26.TabIndex = 102
        Me.Label26.Text = "患者名"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(303, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 25)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "前回交付"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(399, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 25)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "月平均"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(460, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 25)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "頻回"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(511, 65)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(115, 25)
        Me.Label27.TabIndex = 106
        Me.Label27.Text = "期間(開始)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(627, 65)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(115, 25)
        Me.Label30.TabIndex = 107
        Me.Label30.Text = "期間(終了)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(743, 65)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 25)
        Me.Label24.TabIndex = 108
        Me.Label24.Text = "確認"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(829, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 25)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "許可"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11!)
        Me.Label7.Location = New System.Drawing.Point(17, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "※[許可]しない患者の施術データは、保存時にすべてクリアされます"
        '
        'lbl_行00
        '
        Me.lbl_行00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行00.ForeColor = System.Drawing.Color.White
        Me.lbl_行00.Location = New System.Drawing.Point(17, 91)
        Me.lbl_行00.Name = "lbl_行00"
        Me.lbl_行00.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行00.TabIndex = 111
        Me.lbl_行00.Text = "1"
        Me.lbl_行00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行01
        '
        Me.lbl_行01.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行01.ForeColor = System.Drawing.Color.White
        Me.lbl_行01.Location = New System.Drawing.Point(17, 116)
        Me.lbl_行01.Name = "lbl_行01"
        Me.lbl_行01.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行01.TabIndex = 112
        Me.lbl_行01.Text = "2"
        Me.lbl_行01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行02
        '
        Me.lbl_行02.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行02.ForeColor = System.Drawing.Color.White
        Me.lbl_行02.Location = New System.Drawing.Point(17, 141)
        Me.lbl_行02.Name = "lbl_行02"
        Me.lbl_行02.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行02.TabIndex = 113
        Me.lbl_行02.Text = "3"
        Me.lbl_行02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行03
        '
        Me.lbl_行03.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行03.ForeColor = System.Drawing.Color.White
        Me.lbl_行03.Location = New System.Drawing.Point(17, 166)
        Me.lbl_行03.Name = "lbl_行03"
        Me.lbl_行03.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行03.TabIndex = 114
        Me.lbl_行03.Text = "4"
        Me.lbl_行03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行04
        '
        Me.lbl_行04.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行04.ForeColor = System.Drawing.Color.White
        Me.lbl_行04.Location = New System.Drawing.Point(17, 191)
        Me.lbl_行04.Name = "lbl_行04"
        Me.lbl_行04.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行04.TabIndex = 115
        Me.lbl_行04.Text = "5"
        Me.lbl_行04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行05
        '
        Me.lbl_行05.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行05.ForeColor = System.Drawing.Color.White
        Me.lbl_行05.Location = New System.Drawing.Point(17, 216)
        Me.lbl_行05.Name = "lbl_行05"
        Me.lbl_行05.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行05.TabIndex = 116
        Me.lbl_行05.Text = "6"
        Me.lbl_行05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行06
        '
        Me.lbl_行06.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行06.ForeColor = System.Drawing.Color.White
        Me.lbl_行06.Location = New System.Drawing.Point(17, 241)
        Me.lbl_行06.Name = "lbl_行06"
        Me.lbl_行06.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行06.TabIndex = 117
        Me.lbl_行06.Text = "7"
        Me.lbl_行06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行07
        '
        Me.lbl_行07.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行07.ForeColor = System.Drawing.Color.White
        Me.lbl_行07.Location = New System.Drawing.Point(17, 266)
        Me.lbl_行07.Name = "lbl_行07"
        Me.lbl_行07.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行07.TabIndex = 118
        Me.lbl_行07.Text = "8"
        Me.lbl_行07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行08
        '
        Me.lbl_行08.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行08.ForeColor = System.Drawing.Color.White
        Me.lbl_行08.Location = New System.Drawing.Point(17, 291)
        Me.lbl_行08.Name = "lbl_行08"
        Me.lbl_行08.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行08.TabIndex = 119
        Me.lbl_行08.Text = "9"
        Me.lbl_行08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行09
        '
        Me.lbl_行09.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行09.ForeColor = System.Drawing.Color.White
        Me.lbl_行09.Location = New System.Drawing.Point(17, 316)
        Me.lbl_行09.Name = "lbl_行09"
        Me.lbl_行09.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行09.TabIndex = 120
        Me.lbl_行09.Text = "10"
        Me.lbl_行09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行10
        '
        Me.lbl_行10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行10.ForeColor = System.Drawing.Color.White
        Me.lbl_行10.Location = New System.Drawing.Point(17, 341)
        Me.lbl_行10.Name = "lbl_行10"
        Me.lbl_行10.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行10.TabIndex = 121
        Me.lbl_行10.Text = "11"
        Me.lbl_行10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行11
        '
        Me.lbl_行11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行11.ForeColor = System.Drawing.Color.White
        Me.lbl_行11.Location = New System.Drawing.Point(17, 366)
        Me.lbl_行11.Name = "lbl_行11"
        Me.lbl_行11.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行11.TabIndex = 122
        Me.lbl_行11.Text = "12"
        Me.lbl_行11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行12
        '
        Me.lbl_行12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行12.ForeColor = System.Drawing.Color.White
        Me.lbl_行12.Location = New System.Drawing.Point(17, 391)
        Me.lbl_行12.Name = "lbl_行12"
        Me.lbl_行12.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行12.TabIndex = 123
        Me.lbl_行12.Text = "13"
        Me.lbl_行12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行13
        '
        Me.lbl_行13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行13.ForeColor = System.Drawing.Color.White
        Me.lbl_行13.Location = New System.Drawing.Point(17, 416)
        Me.lbl_行13.Name = "lbl_行13"
        Me.lbl_行13.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行13.TabIndex = 124
        Me.lbl_行13.Text = "14"
        Me.lbl_行13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行14
        '
        Me.lbl_行14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行14.ForeColor = System.Drawing.Color.White
        Me.lbl_行14.Location = New System.Drawing.Point(17, 441)
        Me.lbl_行14.Name = "lbl_行14"
        Me.lbl_行14.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行14.TabIndex = 125
        Me.lbl_行14.Text = "15"
        Me.lbl_行14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行15
        '
        Me.lbl_行15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行15.ForeColor = System.Drawing.Color.White
        Me.lbl_行15.Location = New System.Drawing.Point(17, 466)
        Me.lbl_行15.Name = "lbl_行15"
        Me.lbl_行15.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行15.TabIndex = 126
        Me.lbl_行15.Text = "16"
        Me.lbl_行15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行16
        '
        Me.lbl_行16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行16.ForeColor = System.Drawing.Color.White
        Me.lbl_行16.Location = New System.Drawing.Point(17, 491)
        Me.lbl_行16.Name = "lbl_行16"
        Me.lbl_行16.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行16.TabIndex = 127
        Me.lbl_行16.Text = "17"
        Me.lbl_行16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行17
        '
        Me.lbl_行17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行17.ForeColor = System.Drawing.Color.White
        Me.lbl_行17.Location = New System.Drawing.Point(17, 516)
        Me.lbl_行17.Name = "lbl_行17"
        Me.lbl_行17.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行17.TabIndex = 128
        Me.lbl_行17.Text = "18"
        Me.lbl_行17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行18
        '
        Me.lbl_行18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行18.ForeColor = System.Drawing.Color.White
        Me.lbl_行18.Location = New System.Drawing.Point(17, 541)
        Me.lbl_行18.Name = "lbl_行18"
        Me.lbl_行18.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行18.TabIndex = 129
        Me.lbl_行18.Text = "19"
        Me.lbl_行18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_行19
        '
        Me.lbl_行19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行19.ForeColor = System.Drawing.Color.White
        Me.lbl_行19.Location = New System.Drawing.Point(17, 566)
        Me.lbl_行19.Name = "lbl_行19"
        Me.lbl_行19.Size = New System.Drawing.Size(43, 26)
        Me.lbl_行19.TabIndex = 130
        Me.lbl_行19.Text = "20"
        Me.lbl_行19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID00
        '
        Me.lbl_患者ID00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID00.Location = New System.Drawing.Point(61, 91)
        Me.lbl_患者ID00.Name = "lbl_患者ID00"
        Me.lbl_患者ID00.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID00.TabIndex = 131
        Me.lbl_患者ID00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID01
        '
        Me.lbl_患者ID01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID01.Location = New System.Drawing.Point(61, 116)
        Me.lbl_患者ID01.Name = "lbl_患者ID01"
        Me.lbl_患者ID01.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID01.TabIndex = 132
        Me.lbl_患者ID01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID02
        '
        Me.lbl_患者ID02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID02.Location = New System.Drawing.Point(61, 141)
        Me.lbl_患者ID02.Name = "lbl_患者ID02"
        Me.lbl_患者ID02.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID02.TabIndex = 133
        Me.lbl_患者ID02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID03
        '
        Me.lbl_患者ID03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID03.Location = New System.Drawing.Point(61, 166)
        Me.lbl_患者ID03.Name = "lbl_患者ID03"
        Me.lbl_患者ID03.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID03.TabIndex = 134
        Me.lbl_患者ID03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID04
        '
        Me.lbl_患者ID04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID04.Location = New System.Drawing.Point(61, 191)
        Me.lbl_患者ID04.Name = "lbl_患者ID04"
        Me.lbl_患者ID04.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID04.TabIndex = 135
        Me.lbl_患者ID04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID05
        '
        Me.lbl_患者ID05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID05.Location = New System.Drawing.Point(61, 216)
        Me.lbl_患者ID05.Name = "lbl_患者ID05"
        Me.lbl_患者ID05.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID05.TabIndex = 136
        Me.lbl_患者ID05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID06
        '
        Me.lbl_患者ID06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID06.Location = New System.Drawing.Point(61, 241)
        Me.lbl_患者ID06.Name = "lbl_患者ID06"
        Me.lbl_患者ID06.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID06.TabIndex = 137
        Me.lbl_患者ID06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID07
        '
        Me.lbl_患者ID07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID07.Location = New System.Drawing.Point(61, 266)
        Me.lbl_患者ID07.Name = "lbl_患者ID07"
        Me.lbl_患者ID07.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID07.TabIndex = 138
        Me.lbl_患者ID07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID08
        '
        Me.lbl_患者ID08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID08.Location = New System.Drawing.Point(61, 291)
        Me.lbl_患者ID08.Name = "lbl_患者ID08"
        Me.lbl_患者ID08.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID08.TabIndex = 139
        Me.lbl_患者ID08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID09
        '
        Me.lbl_患者ID09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID09.Location = New System.Drawing.Point(61, 316)
        Me.lbl_患者ID09.Name = "lbl_患者ID09"
        Me.lbl_患者ID09.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID09.TabIndex = 140
        Me.lbl_患者ID09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID10
        '
        Me.lbl_患者ID10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID10.Location = New System.Drawing.Point(61, 341)
        Me.lbl_患者ID10.Name = "lbl_患者ID10"
        Me.lbl_患者ID10.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID10.TabIndex = 141
        Me.lbl_患者ID10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID11
        '
        Me.lbl_患者ID11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID11.Location = New System.Drawing.Point(61, 366)
        Me.lbl_患者ID11.Name = "lbl_患者ID11"
        Me.lbl_患者ID11.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID11.TabIndex = 142
        Me.lbl_患者ID11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID12
        '
        Me.lbl_患者ID12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID12.Location = New System.Drawing.Point(61, 391)
        Me.lbl_患者ID12.Name = "lbl_患者ID12"
        Me.lbl_患者ID12.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID12.TabIndex = 143
        Me.lbl_患者ID12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID13
        '
        Me.lbl_患者ID13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID13.Location = New System.Drawing.Point(61, 416)
        Me.lbl_患者ID13.Name = "lbl_患者ID13"
        Me.lbl_患者ID13.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID13.TabIndex = 144
        Me.lbl_患者ID13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID14
        '
        Me.lbl_患者ID14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID14.Location = New System.Drawing.Point(61, 441)
        Me.lbl_患者ID14.Name = "lbl_患者ID14"
        Me.lbl_患者ID14.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID14.TabIndex = 145
        Me.lbl_患者ID14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID15
        '
        Me.lbl_患者ID15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID15.Location = New System.Drawing.Point(61, 466)
        Me.lbl_患者ID15.Name = "lbl_患者ID15"
        Me.lbl_患者ID15.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID15.TabIndex = 146
        Me.lbl_患者ID15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID16
        '
        Me.lbl_患者ID16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID16.Location = New System.Drawing.Point(61, 491)
        Me.lbl_患者ID16.Name = "lbl_患者ID16"
        Me.lbl_患者ID16.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID16.TabIndex = 147
        Me.lbl_患者ID16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID17
        '
        Me.lbl_患者ID17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID17.Location = New System.Drawing.Point(61, 516)
        Me.lbl_患者ID17.Name = "lbl_患者ID17"
        Me.lbl_患者ID17.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID17.TabIndex = 148
        Me.lbl_患者ID17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID18
        '
        Me.lbl_患者ID18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID18.Location = New System.Drawing.Point(61, 541)
        Me.lbl_患者ID18.Name = "lbl_患者ID18"
        Me.lbl_患者ID18.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID18.TabIndex = 149
        Me.lbl_患者ID18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID19
        '
        Me.lbl_患者ID19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID19.Location = New System.Drawing.Point(61, 566)
        Me.lbl_患者ID19.Name = "lbl_患者ID19"
        Me.lbl_患者ID19.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID19.TabIndex = 150
        Me.lbl_患者ID19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者名00
        '
        Me.lbl_患者名00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名00.Location = New System.Drawing.Point(122, 91)
        Me.lbl_患者名00.Name = "lbl_患者名00"
        Me.lbl_患者名00.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名00.TabIndex = 151
        Me.lbl_患者名00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名01
        '
        Me.lbl_患者名01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名01.Location = New System.Drawing.Point(122, 116)
        Me.lbl_患者名01.Name = "lbl_患者名01"
        Me.lbl_患者名01.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名01.TabIndex = 152
        Me.lbl_患者名01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名02
        '
        Me.lbl_患者名02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名02.Location = New System.Drawing.Point(122, 141)
        Me.lbl_患者名02.Name = "lbl_患者名02"
        Me.lbl_患者名02.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名02.TabIndex = 153
        Me.lbl_患者名02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名03
        '
        Me.lbl_患者名03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名03.Location = New System.Drawing.Point(122, 166)
        Me.lbl_患者名03.Name = "lbl_患者名03"
        Me.lbl_患者名03.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名03.TabIndex = 154
        Me.lbl_患者名03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名04
        '
        Me.lbl_患者名04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名04.Location = New System.Drawing.Point(122, 191)
        Me.lbl_患者名04.Name = "lbl_患者名04"
        Me.lbl_患者名04.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名04.TabIndex = 155
        Me.lbl_患者名04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名05
        '
        Me.lbl_患者名05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名05.Location = New System.Drawing.Point(122, 216)
        Me.lbl_患者名05.Name = "lbl_患者名05"
        Me.lbl_患者名05.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名05.TabIndex = 156
        Me.lbl_患者名05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名06
        '
        Me.lbl_患者名06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名06.Location = New System.Drawing.Point(122, 241)
        Me.lbl_患者名06.Name = "lbl_患者名06"
        Me.lbl_患者名06.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名06.TabIndex = 157
        Me.lbl_患者名06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名07
        '
        Me.lbl_患者名07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名07.Location = New System.Drawing.Point(122, 266)
        Me.lbl_患者名07.Name = "lbl_患者名07"
        Me.lbl_患者名07.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名07.TabIndex = 158
        Me.lbl_患者名07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名08
        '
        Me.lbl_患者名08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名08.Location = New System.Drawing.Point(122, 291)
        Me.lbl_患者名08.Name = "lbl_患者名08"
        Me.lbl_患者名08.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名08.TabIndex = 159
        Me.lbl_患者名08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名09
        '
        Me.lbl_患者名09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名09.Location = New System.Drawing.Point(122, 316)
        Me.lbl_患者名09.Name = "lbl_患者名09"
        Me.lbl_患者名09.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名09.TabIndex = 160
        Me.lbl_患者名09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名10
        '
        Me.lbl_患者名10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名10.Location = New System.Drawing.Point(122, 341)
        Me.lbl_患者名10.Name = "lbl_患者名10"
        Me.lbl_患者名10.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名10.TabIndex = 161
        Me.lbl_患者名10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名11
        '
        Me.lbl_患者名11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名11.Location = New System.Drawing.Point(122, 366)
        Me.lbl_患者名11.Name = "lbl_患者名11"
        Me.lbl_患者名11.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名11.TabIndex = 162
        Me.lbl_患者名11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名12
        '
        Me.lbl_患者名12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名12.Location = New System.Drawing.Point(122, 391)
        Me.lbl_患者名12.Name = "lbl_患者名12"
        Me.lbl_患者名12.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名12.TabIndex = 163
        Me.lbl_患者名12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名13
        '
        Me.lbl_患者名13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名13.Location = New System.Drawing.Point(122, 416)
        Me.lbl_患者名13.Name = "lbl_患者名13"
        Me.lbl_患者名13.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名13.TabIndex = 164
        Me.lbl_患者名13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名14
        '
        Me.lbl_患者名14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名14.Location = New System.Drawing.Point(122, 441)
        Me.lbl_患者名14.Name = "lbl_患者名14"
        Me.lbl_患者名14.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名14.TabIndex = 165
        Me.lbl_患者名14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名15
        '
        Me.lbl_患者名15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名15.Location = New System.Drawing.Point(122, 466)
        Me.lbl_患者名15.Name = "lbl_患者名15"
        Me.lbl_患者名15.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名15.TabIndex = 166
        Me.lbl_患者名15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名16
        '
        Me.lbl_患者名16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名16.Location = New System.Drawing.Point(122, 491)
        Me.lbl_患者名16.Name = "lbl_患者名16"
        Me.lbl_患者名16.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名16.TabIndex = 167
        Me.lbl_患者名16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名17
        '
        Me.lbl_患者名17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名17.Location = New System.Drawing.Point(122, 516)
        Me.lbl_患者名17.Name = "lbl_患者名17"
        Me.lbl_患者名17.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名17.TabIndex = 168
        Me.lbl_患者名17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名18
        '
        Me.lbl_患者名18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名18.Location = New System.Drawing.Point(122, 541)
        Me.lbl_患者名18.Name = "lbl_患者名18"
        Me.lbl_患者名18.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名18.TabIndex = 169
        Me.lbl_患者名18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名19
        '
        Me.lbl_患者名19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名19.Location = New System.Drawing.Point(122, 566)
        Me.lbl_患者名19.Name = "lbl_患者名19"
        Me.lbl_患者名19.Size = New System.Drawing.Size(180, 26)
        Me.lbl_患者名19.TabIndex = 170
        Me.lbl_患者名19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付00
        '
        Me.lbl_前回交付00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付00.Location = New System.Drawing.Point(303, 91)
        Me.lbl_前回交付00.Name = "lbl_前回交付00"
        Me.lbl_前回交付00.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付00.TabIndex = 171
        Me.lbl_前回交付00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付01
        '
        Me.lbl_前回交付01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付01.Location = New System.Drawing.Point(303, 116)
        Me.lbl_前回交付01.Name = "lbl_前回交付01"
        Me.lbl_前回交付01.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付01.TabIndex = 172
        Me.lbl_前回交付01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付02
        '
        Me.lbl_前回交付02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付02.Location = New System.Drawing.Point(303, 141)
        Me.lbl_前回交付02.Name = "lbl_前回交付02"
        Me.lbl_前回交付02.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付02.TabIndex = 173
        Me.lbl_前回交付02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付03
        '
        Me.lbl_前回交付03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付03.Location = New System.Drawing.Point(303, 166)
        Me.lbl_前回交付03.Name = "lbl_前回交付03"
        Me.lbl_前回交付03.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付03.TabIndex = 174
        Me.lbl_前回交付03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付04
        '
        Me.lbl_前回交付04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付04.Location = New System.Drawing.Point(303, 191)
        Me.lbl_前回交付04.Name = "lbl_前回交付04"
        Me.lbl_前回交付04.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付04.TabIndex = 175
        Me.lbl_前回交付04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付05
        '
        Me.lbl_前回交付05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付05.Location = New System.Drawing.Point(303, 216)
        Me.lbl_前回交付05.Name = "lbl_前回交付05"
        Me.lbl_前回交付05.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付05.TabIndex = 176
        Me.lbl_前回交付05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付06
        '
        Me.lbl_前回交付06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付06.Location = New System.Drawing.Point(303, 241)
        Me.lbl_前回交付06.Name = "lbl_前回交付06"
        Me.lbl_前回交付06.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付06.TabIndex = 177
        Me.lbl_前回交付06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付07
        '
        Me.lbl_前回交付07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付07.Location = New System.Drawing.Point(303, 266)
        Me.lbl_前回交付07.Name = "lbl_前回交付07"
        Me.lbl_前回交付07.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付07.TabIndex = 178
        Me.lbl_前回交付07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付08
        '
        Me.lbl_前回交付08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付08.Location = New System.Drawing.Point(303, 291)
        Me.lbl_前回交付08.Name = "lbl_前回交付08"
        Me.lbl_前回交付08.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付08.TabIndex = 179
        Me.lbl_前回交付08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付09
        '
        Me.lbl_前回交付09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付09.Location = New System.Drawing.Point(303, 316)
        Me.lbl_前回交付09.Name = "lbl_前回交付09"
        Me.lbl_前回交付09.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付09.TabIndex = 180
        Me.lbl_前回交付09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付10
        '
        Me.lbl_前回交付10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付10.Location = New System.Drawing.Point(303, 341)
        Me.lbl_前回交付10.Name = "lbl_前回交付10"
        Me.lbl_前回交付10.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付10.TabIndex = 181
        Me.lbl_前回交付10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付11
        '
        Me.lbl_前回交付11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付11.Location = New System.Drawing.Point(303, 366)
        Me.lbl_前回交付11.Name = "lbl_前回交付11"
        Me.lbl_前回交付11.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付11.TabIndex = 182
        Me.lbl_前回交付11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付12
        '
        Me.lbl_前回交付12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付12.Location = New System.Drawing.Point(303, 391)
        Me.lbl_前回交付12.Name = "lbl_前回交付12"
        Me.lbl_前回交付12.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付12.TabIndex = 183
        Me.lbl_前回交付12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付13
        '
        Me.lbl_前回交付13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付13.Location = New System.Drawing.Point(303, 416)
        Me.lbl_前回交付13.Name = "lbl_前回交付13"
        Me.lbl_前回交付13.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付13.TabIndex = 184
        Me.lbl_前回交付13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付14
        '
        Me.lbl_前回交付14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付14.Location = New System.Drawing.Point(303, 441)
        Me.lbl_前回交付14.Name = "lbl_前回交付14"
        Me.lbl_前回交付14.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付14.TabIndex = 185
        Me.lbl_前回交付14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付15
        '
        Me.lbl_前回交付15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付15.Location = New System.Drawing.Point(303, 466)
        Me.lbl_前回交付15.Name = "lbl_前回交付15"
        Me.lbl_前回交付15.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付15.TabIndex = 186
        Me.lbl_前回交付15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付16
        '
        Me.lbl_前回交付16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付16.Location = New System.Drawing.Point(303, 491)
        Me.lbl_前回交付16.Name = "lbl_前回交付16"
        Me.lbl_前回交付16.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付16.TabIndex = 187
        Me.lbl_前回交付16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付17
        '
        Me.lbl_前回交付17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付17.Location = New System.Drawing.Point(303, 516)
        Me.lbl_前回交付17.Name = "lbl_前回交付17"
        Me.lbl_前回交付17.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付17.TabIndex = 188
        Me.lbl_前回交付17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付18
        '
        Me.lbl_前回交付18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付18.Location = New System.Drawing.Point(303, 541)
        Me.lbl_前回交付18.Name = "lbl_前回交付18"
        Me.lbl_前回交付18.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付18.TabIndex = 189
        Me.lbl_前回交付18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_前回交付19
        '
        Me.lbl_前回交付19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付19.Location = New System.Drawing.Point(303, 566)
        Me.lbl_前回交付19.Name = "lbl_前回交付19"
        Me.lbl_前回交付19.Size = New System.Drawing.Size(95, 26)
        Me.lbl_前回交付19.TabIndex = 190
        Me.lbl_前回交付19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_月平均00
        '
        Me.lbl_月平均00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均00.Location = New System.Drawing.Point(399, 91)
        Me.lbl_月平均00.Name = "lbl_月平均00"
        Me.lbl_月平均00.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均00.TabIndex = 191
        Me.lbl_月平均00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均01
        '
        Me.lbl_月平均01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均01.Location = New System.Drawing.Point(399, 116)
        Me.lbl_月平均01.Name = "lbl_月平均01"
        Me.lbl_月平均01.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均01.TabIndex = 192
        Me.lbl_月平均01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均02
        '
        Me.lbl_月平均02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均02.Location = New System.Drawing.Point(399, 141)
        Me.lbl_月平均02.Name = "lbl_月平均02"
        Me.lbl_月平均02.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均02.TabIndex = 193
        Me.lbl_月平均02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均03
        '
        Me.lbl_月平均03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均03.Location = New System.Drawing.Point(399, 166)
        Me.lbl_月平均03.Name = "lbl_月平均03"
        Me.lbl_月平均03.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均03.TabIndex = 194
        Me.lbl_月平均03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均04
        '
        Me.lbl_月平均04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均04.Location = New System.Drawing.Point(399, 191)
        Me.lbl_月平均04.Name = "lbl_月平均04"
        Me.lbl_月平均04.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均04.TabIndex = 195
        Me.lbl_月平均04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均05
        '
        Me.lbl_月平均05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均05.Location = New System.Drawing.Point(399, 216)
        Me.lbl_月平均05.Name = "lbl_月平均05"
        Me.lbl_月平均05.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均05.TabIndex = 196
        Me.lbl_月平均05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均06
        '
        Me.lbl_月平均06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均06.Location = New System.Drawing.Point(399, 241)
        Me.lbl_月平均06.Name = "lbl_月平均06"
        Me.lbl_月平均06.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均06.TabIndex = 197
        Me.lbl_月平均06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均07
        '
        Me.lbl_月平均07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均07.Location = New System.Drawing.Point(399, 266)
        Me.lbl_月平均07.Name = "lbl_月平均07"
        Me.lbl_月平均07.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均07.TabIndex = 198
        Me.lbl_月平均07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均08
        '
        Me.lbl_月平均08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均08.Location = New System.Drawing.Point(399, 291)
        Me.lbl_月平均08.Name = "lbl_月平均08"
        Me.lbl_月平均08.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均08.TabIndex = 199
        Me.lbl_月平均08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均09
        '
        Me.lbl_月平均09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均09.Location = New System.Drawing.Point(399, 316)
        Me.lbl_月平均09.Name = "lbl_月平均09"
        Me.lbl_月平均09.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均09.TabIndex = 200
        Me.lbl_月平均09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均10
        '
        Me.lbl_月平均10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均10.Location = New System.Drawing.Point(399, 341)
        Me.lbl_月平均10.Name = "lbl_月平均10"
        Me.lbl_月平均10.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均10.TabIndex = 201
        Me.lbl_月平均10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均11
        '
        Me.lbl_月平均11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均11.Location = New System.Drawing.Point(399, 366)
        Me.lbl_月平均11.Name = "lbl_月平均11"
        Me.lbl_月平均11.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均11.TabIndex = 202
        Me.lbl_月平均11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均12
        '
        Me.lbl_月平均12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均12.Location = New System.Drawing.Point(399, 391)
        Me.lbl_月平均12.Name = "lbl_月平均12"
        Me.lbl_月平均12.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均12.TabIndex = 203
        Me.lbl_月平均12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均13
        '
        Me.lbl_月平均13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均13.Location = New System.Drawing.Point(399, 416)
        Me.lbl_月平均13.Name = "lbl_月平均13"
        Me.lbl_月平均13.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均13.TabIndex = 204
        Me.lbl_月平均13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均14
        '
        Me.lbl_月平均14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均14.Location = New System.Drawing.Point(399, 441)
        Me.lbl_月平均14.Name = "lbl_月平均14"
        Me.lbl_月平均14.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均14.TabIndex = 205
        Me.lbl_月平均14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均15
        '
        Me.lbl_月平均15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均15.Location = New System.Drawing.Point(399, 466)
        Me.lbl_月平均15.Name = "lbl_月平均15"
        Me.lbl_月平均15.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均15.TabIndex = 206
        Me.lbl_月平均15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均16
        '
        Me.lbl_月平均16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均16.Location = New System.Drawing.Point(399, 491)
        Me.lbl_月平均16.Name = "lbl_月平均16"
        Me.lbl_月平均16.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均16.TabIndex = 207
        Me.lbl_月平均16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均17
        '
        Me.lbl_月平均17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均17.Location = New System.Drawing.Point(399, 516)
        Me.lbl_月平均17.Name = "lbl_月平均17"
        Me.lbl_月平均17.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均17.TabIndex = 208
        Me.lbl_月平均17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均18
        '
        Me.lbl_月平均18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均18.Location = New System.Drawing.Point(399, 541)
        Me.lbl_月平均18.Name = "lbl_月平均18"
        Me.lbl_月平均18.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均18.TabIndex = 209
        Me.lbl_月平均18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_月平均19
        '
        Me.lbl_月平均19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均19.Location = New System.Drawing.Point(399, 566)
        Me.lbl_月平均19.Name = "lbl_月平均19"
        Me.lbl_月平均19.Size = New System.Drawing.Size(60, 26)
        Me.lbl_月平均19.TabIndex = 210
        Me.lbl_月平均19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回00
        '
        Me.lbl_頻回00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回00.Location = New System.Drawing.Point(460, 91)
        Me.lbl_頻回00.Name = "lbl_頻回00"
        Me.lbl_頻回00.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回00.TabIndex = 211
        Me.lbl_頻回00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回01
        '
        Me.lbl_頻回01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回01.Location = New System.Drawing.Point(460, 116)
        Me.lbl_頻回01.Name = "lbl_頻回01"
        Me.lbl_頻回01.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回01.TabIndex = 212
        Me.lbl_頻回01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回02
        '
        Me.lbl_頻回02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回02.Location = New System.Drawing.Point(460, 141)
        Me.lbl_頻回02.Name = "lbl_頻回02"
        Me.lbl_頻回02.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回02.TabIndex = 213
        Me.lbl_頻回02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回03
        '
        Me.lbl_頻回03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回03.Location = New System.Drawing.Point(460, 166)
        Me.lbl_頻回03.Name = "lbl_頻回03"
        Me.lbl_頻回03.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回03.TabIndex = 214
        Me.lbl_頻回03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回04
        '
        Me.lbl_頻回04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回04.Location = New System.Drawing.Point(460, 191)
        Me.lbl_頻回04.Name = "lbl_頻回04"
        Me.lbl_頻回04.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回04.TabIndex = 215
        Me.lbl_頻回04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回05
        '
        Me.lbl_頻回05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回05.Location = New System.Drawing.Point(460, 216)
        Me.lbl_頻回05.Name = "lbl_頻回05"
        Me.lbl_頻回05.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回05.TabIndex = 216
        Me.lbl_頻回05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回06
        '
        Me.lbl_頻回06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回06.Location = New System.Drawing.Point(460, 241)
        Me.lbl_頻回06.Name = "lbl_頻回06"
        Me.lbl_頻回06.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回06.TabIndex = 217
        Me.lbl_頻回06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回07
        '
        Me.lbl_頻回07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回07.Location = New System.Drawing.Point(460, 266)
        Me.lbl_頻回07.Name = "lbl_頻回07"
        Me.lbl_頻回07.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回07.TabIndex = 218
        Me.lbl_頻回07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回08
        '
        Me.lbl_頻回08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回08.Location = New System.Drawing.Point(460, 291)
        Me.lbl_頻回08.Name = "lbl_頻回08"
        Me.lbl_頻回08.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回08.TabIndex = 219
        Me.lbl_頻回08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回09
        '
        Me.lbl_頻回09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回09.Location = New System.Drawing.Point(460, 316)
        Me.lbl_頻回09.Name = "lbl_頻回09"
        Me.lbl_頻回09.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回09.TabIndex = 220
        Me.lbl_頻回09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回10
        '
        Me.lbl_頻回10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回10.Location = New System.Drawing.Point(460, 341)
        Me.lbl_頻回10.Name = "lbl_頻回10"
        Me.lbl_頻回10.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回10.TabIndex = 221
        Me.lbl_頻回10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回11
        '
        Me.lbl_頻回11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回11.Location = New System.Drawing.Point(460, 366)
        Me.lbl_頻回11.Name = "lbl_頻回11"
        Me.lbl_頻回11.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回11.TabIndex = 222
        Me.lbl_頻回11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回12
        '
        Me.lbl_頻回12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回12.Location = New System.Drawing.Point(460, 391)
        Me.lbl_頻回12.Name = "lbl_頻回12"
        Me.lbl_頻回12.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回12.TabIndex = 223
        Me.lbl_頻回12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回13
        '
        Me.lbl_頻回13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回13.Location = New System.Drawing.Point(460, 416)
        Me.lbl_頻回13.Name = "lbl_頻回13"
        Me.lbl_頻回13.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回13.TabIndex = 224
        Me.lbl_頻回13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回14
        '
        Me.lbl_頻回14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回14.Location = New System.Drawing.Point(460, 441)
        Me.lbl_頻回14.Name = "lbl_頻回14"
        Me.lbl_頻回14.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回14.TabIndex = 225
        Me.lbl_頻回14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回15
        '
        Me.lbl_頻回15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回15.Location = New System.Drawing.Point(460, 466)
        Me.lbl_頻回15.Name = "lbl_頻回15"
        Me.lbl_頻回15.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回15.TabIndex = 226
        Me.lbl_頻回15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回16
        '
        Me.lbl_頻回16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回16.Location = New System.Drawing.Point(460, 491)
        Me.lbl_頻回16.Name = "lbl_頻回16"
        Me.lbl_頻回16.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回16.TabIndex = 227
        Me.lbl_頻回16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回17
        '
        Me.lbl_頻回17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回17.Location = New System.Drawing.Point(460, 516)
        Me.lbl_頻回17.Name = "lbl_頻回17"
        Me.lbl_頻回17.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回17.TabIndex = 228
        Me.lbl_頻回17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回18
        '
        Me.lbl_頻回18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回18.Location = New System.Drawing.Point(460, 541)
        Me.lbl_頻回18.Name = "lbl_頻回18"
        Me.lbl_頻回18.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回18.TabIndex = 229
        Me.lbl_頻回18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_頻回19
        '
        Me.lbl_頻回19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_頻回19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_頻回19.Location = New System.Drawing.Point(460, 566)
        Me.lbl_頻回19.Name = "lbl_頻回19"
        Me.lbl_頻回19.Size = New System.Drawing.Size(50, 26)
        Me.lbl_頻回19.TabIndex = 230
        Me.lbl_頻回19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_期間S00
        '
        Me.lbl_期間S00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S00.Location = New System.Drawing.Point(511, 91)
        Me.lbl_期間S00.Name = "lbl_期間S00"
        Me.lbl_期間S00.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S00.TabIndex = 231
        Me.lbl_期間S00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S01
        '
        Me.lbl_期間S01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S01.Location = New System.Drawing.Point(511, 116)
        Me.lbl_期間S01.Name = "lbl_期間S01"
        Me.lbl_期間S01.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S01.TabIndex = 232
        Me.lbl_期間S01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S02
        '
        Me.lbl_期間S02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S02.Location = New System.Drawing.Point(511, 141)
        Me.lbl_期間S02.Name = "lbl_期間S02"
        Me.lbl_期間S02.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S02.TabIndex = 233
        Me.lbl_期間S02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S03
        '
        Me.lbl_期間S03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S03.Location = New System.Drawing.Point(511, 166)
        Me.lbl_期間S03.Name = "lbl_期間S03"
        Me.lbl_期間S03.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S03.TabIndex = 234
        Me.lbl_期間S03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S04
        '
        Me.lbl_期間S04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S04.Location = New System.Drawing.Point(511, 191)
        Me.lbl_期間S04.Name = "lbl_期間S04"
        Me.lbl_期間S04.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S04.TabIndex = 235
        Me.lbl_期間S04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S05
        '
        Me.lbl_期間S05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S05.Location = New System.Drawing.Point(511, 216)
        Me.lbl_期間S05.Name = "lbl_期間S05"
        Me.lbl_期間S05.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S05.TabIndex = 236
        Me.lbl_期間S05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S06
        '
        Me.lbl_期間S06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S06.Location = New System.Drawing.Point(511, 241)
        Me.lbl_期間S06.Name = "lbl_期間S06"
        Me.lbl_期間S06.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S06.TabIndex = 237
        Me.lbl_期間S06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S07
        '
        Me.lbl_期間S07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S07.Location = New System.Drawing.Point(511, 266)
        Me.lbl_期間S07.Name = "lbl_期間S07"
        Me.lbl_期間S07.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S07.TabIndex = 238
        Me.lbl_期間S07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S08
        '
        Me.lbl_期間S08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S08.Location = New System.Drawing.Point(511, 291)
        Me.lbl_期間S08.Name = "lbl_期間S08"
        Me.lbl_期間S08.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S08.TabIndex = 239
        Me.lbl_期間S08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S09
        '
        Me.lbl_期間S09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S09.Location = New System.Drawing.Point(511, 316)
        Me.lbl_期間S09.Name = "lbl_期間S09"
        Me.lbl_期間S09.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S09.TabIndex = 240
        Me.lbl_期間S09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S10
        '
        Me.lbl_期間S10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S10.Location = New System.Drawing.Point(511, 341)
        Me.lbl_期間S10.Name = "lbl_期間S10"
        Me.lbl_期間S10.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S10.TabIndex = 241
        Me.lbl_期間S10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S11
        '
        Me.lbl_期間S11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S11.Location = New System.Drawing.Point(511, 366)
        Me.lbl_期間S11.Name = "lbl_期間S11"
        Me.lbl_期間S11.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S11.TabIndex = 242
        Me.lbl_期間S11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S12
        '
        Me.lbl_期間S12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S12.Location = New System.Drawing.Point(511, 391)
        Me.lbl_期間S12.Name = "lbl_期間S12"
        Me.lbl_期間S12.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S12.TabIndex = 243
        Me.lbl_期間S12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S13
        '
        Me.lbl_期間S13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S13.Location = New System.Drawing.Point(511, 416)
        Me.lbl_期間S13.Name = "lbl_期間S13"
        Me.lbl_期間S13.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S13.TabIndex = 244
        Me.lbl_期間S13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S14
        '
        Me.lbl_期間S14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S14.Location = New System.Drawing.Point(511, 441)
        Me.lbl_期間S14.Name = "lbl_期間S14"
        Me.lbl_期間S14.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S14.TabIndex = 245
        Me.lbl_期間S14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S15
        '
        Me.lbl_期間S15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S15.Location = New System.Drawing.Point(511, 466)
        Me.lbl_期間S15.Name = "lbl_期間S15"
        Me.lbl_期間S15.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S15.TabIndex = 246
        Me.lbl_期間S15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S16
        '
        Me.lbl_期間S16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S16.Location = New System.Drawing.Point(511, 491)
        Me.lbl_期間S16.Name = "lbl_期間S16"
        Me.lbl_期間S16.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S16.TabIndex = 247
        Me.lbl_期間S16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S17
        '
        Me.lbl_期間S17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S17.Location = New System.Drawing.Point(511, 516)
        Me.lbl_期間S17.Name = "lbl_期間S17"
        Me.lbl_期間S17.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S17.TabIndex = 248
        Me.lbl_期間S17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S18
        '
        Me.lbl_期間S18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S18.Location = New System.Drawing.Point(511, 541)
        Me.lbl_期間S18.Name = "lbl_期間S18"
        Me.lbl_期間S18.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S18.TabIndex = 249
        Me.lbl_期間S18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間S19
        '
        Me.lbl_期間S19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S19.Location = New System.Drawing.Point(511, 566)
        Me.lbl_期間S19.Name = "lbl_期間S19"
        Me.lbl_期間S19.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間S19.TabIndex = 250
        Me.lbl_期間S19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E00
        '
        Me.lbl_期間E00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E00.Location = New System.Drawing.Point(627, 91)
        Me.lbl_期間E00.Name = "lbl_期間E00"
        Me.lbl_期間E00.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E00.TabIndex = 251
        Me.lbl_期間E00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E01
        '
        Me.lbl_期間E01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E01.Location = New System.Drawing.Point(627, 116)
        Me.lbl_期間E01.Name = "lbl_期間E01"
        Me.lbl_期間E01.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E01.TabIndex = 252
        Me.lbl_期間E01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E02
        '
        Me.lbl_期間E02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E02.Location = New System.Drawing.Point(627, 141)
        Me.lbl_期間E02.Name = "lbl_期間E02"
        Me.lbl_期間E02.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E02.TabIndex = 253
        Me.lbl_期間E02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E03
        '
        Me.lbl_期間E03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E03.Location = New System.Drawing.Point(627, 166)
        Me.lbl_期間E03.Name = "lbl_期間E03"
        Me.lbl_期間E03.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E03.TabIndex = 254
        Me.lbl_期間E03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E04
        '
        Me.lbl_期間E04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E04.Location = New System.Drawing.Point(627, 191)
        Me.lbl_期間E04.Name = "lbl_期間E04"
        Me.lbl_期間E04.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E04.TabIndex = 255
        Me.lbl_期間E04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E05
        '
        Me.lbl_期間E05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E05.Location = New System.Drawing.Point(627, 216)
        Me.lbl_期間E05.Name = "lbl_期間E05"
        Me.lbl_期間E05.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E05.TabIndex = 256
        Me.lbl_期間E05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E06
        '
        Me.lbl_期間E06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E06.Location = New System.Drawing.Point(627, 241)
        Me.lbl_期間E06.Name = "lbl_期間E06"
        Me.lbl_期間E06.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E06.TabIndex = 257
        Me.lbl_期間E06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E07
        '
        Me.lbl_期間E07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E07.Location = New System.Drawing.Point(627, 266)
        Me.lbl_期間E07.Name = "lbl_期間E07"
        Me.lbl_期間E07.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E07.TabIndex = 258
        Me.lbl_期間E07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E08
        '
        Me.lbl_期間E08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E08.Location = New System.Drawing.Point(627, 291)
        Me.lbl_期間E08.Name = "lbl_期間E08"
        Me.lbl_期間E08.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E08.TabIndex = 259
        Me.lbl_期間E08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E09
        '
        Me.lbl_期間E09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E09.Location = New System.Drawing.Point(627, 316)
        Me.lbl_期間E09.Name = "lbl_期間E09"
        Me.lbl_期間E09.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E09.TabIndex = 260
        Me.lbl_期間E09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E10
        '
        Me.lbl_期間E10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E10.Location = New System.Drawing.Point(627, 341)
        Me.lbl_期間E10.Name = "lbl_期間E10"
        Me.lbl_期間E10.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E10.TabIndex = 261
        Me.lbl_期間E10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E11
        '
        Me.lbl_期間E11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E11.Location = New System.Drawing.Point(627, 366)
        Me.lbl_期間E11.Name = "lbl_期間E11"
        Me.lbl_期間E11.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E11.TabIndex = 262
        Me.lbl_期間E11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E12
        '
        Me.lbl_期間E12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E12.Location = New System.Drawing.Point(627, 391)
        Me.lbl_期間E12.Name = "lbl_期間E12"
        Me.lbl_期間E12.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E12.TabIndex = 263
        Me.lbl_期間E12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E13
        '
        Me.lbl_期間E13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E13.Location = New System.Drawing.Point(627, 416)
        Me.lbl_期間E13.Name = "lbl_期間E13"
        Me.lbl_期間E13.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E13.TabIndex = 264
        Me.lbl_期間E13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E14
        '
        Me.lbl_期間E14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E14.Location = New System.Drawing.Point(627, 441)
        Me.lbl_期間E14.Name = "lbl_期間E14"
        Me.lbl_期間E14.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E14.TabIndex = 265
        Me.lbl_期間E14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E15
        '
        Me.lbl_期間E15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E15.Location = New System.Drawing.Point(627, 466)
        Me.lbl_期間E15.Name = "lbl_期間E15"
        Me.lbl_期間E15.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E15.TabIndex = 266
        Me.lbl_期間E15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E16
        '
        Me.lbl_期間E16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E16.Location = New System.Drawing.Point(627, 491)
        Me.lbl_期間E16.Name = "lbl_期間E16"
        Me.lbl_期間E16.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E16.TabIndex = 267
        Me.lbl_期間E16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E17
        '
        Me.lbl_期間E17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E17.Location = New System.Drawing.Point(627, 516)
        Me.lbl_期間E17.Name = "lbl_期間E17"
        Me.lbl_期間E17.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E17.TabIndex = 268
        Me.lbl_期間E17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E18
        '
        Me.lbl_期間E18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E18.Location = New System.Drawing.Point(627, 541)
        Me.lbl_期間E18.Name = "lbl_期間E18"
        Me.lbl_期間E18.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E18.TabIndex = 269
        Me.lbl_期間E18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_期間E19
        '
        Me.lbl_期間E19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E19.Location = New System.Drawing.Point(627, 566)
        Me.lbl_期間E19.Name = "lbl_期間E19"
        Me.lbl_期間E19.Size = New System.Drawing.Size(115, 26)
        Me.lbl_期間E19.TabIndex = 270
        Me.lbl_期間E19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_不正00
        '
        Me.lbl_不正00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正00.Location = New System.Drawing.Point(743, 91)
        Me.lbl_不正00.Name = "lbl_不正00"
        Me.lbl_不正00.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正00.TabIndex = 271
        Me.lbl_不正00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正01
        '
        Me.lbl_不正01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正01.Location = New System.Drawing.Point(743, 116)
        Me.lbl_不正01.Name = "lbl_不正01"
        Me.lbl_不正01.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正01.TabIndex = 272
        Me.lbl_不正01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正02
        '
        Me.lbl_不正02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正02.Location = New System.Drawing.Point(743, 141)
        Me.lbl_不正02.Name = "lbl_不正02"
        Me.lbl_不正02.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正02.TabIndex = 273
        Me.lbl_不正02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正03
        '
        Me.lbl_不正03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正03.Location = New System.Drawing.Point(743, 166)
        Me.lbl_不正03.Name = "lbl_不正03"
        Me.lbl_不正03.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正03.TabIndex = 274
        Me.lbl_不正03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正04
        '
        Me.lbl_不正04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正04.Location = New System.Drawing.Point(743, 191)
        Me.lbl_不正04.Name = "lbl_不正04"
        Me.lbl_不正04.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正04.TabIndex = 275
        Me.lbl_不正04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正05
        '
        Me.lbl_不正05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正05.Location = New System.Drawing.Point(743, 216)
        Me.lbl_不正05.Name = "lbl_不正05"
        Me.lbl_不正05.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正05.TabIndex = 276
        Me.lbl_不正05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正06
        '
        Me.lbl_不正06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正06.Location = New System.Drawing.Point(743, 241)
        Me.lbl_不正06.Name = "lbl_不正06"
        Me.lbl_不正06.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正06.TabIndex = 277
        Me.lbl_不正06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正07
        '
        Me.lbl_不正07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正07.Location = New System.Drawing.Point(743, 266)
        Me.lbl_不正07.Name = "lbl_不正07"
        Me.lbl_不正07.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正07.TabIndex = 278
        Me.lbl_不正07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正08
        '
        Me.lbl_不正08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正08.Location = New System.Drawing.Point(743, 291)
        Me.lbl_不正08.Name = "lbl_不正08"
        Me.lbl_不正08.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正08.TabIndex = 279
        Me.lbl_不正08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正09
        '
        Me.lbl_不正09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正09.Location = New System.Drawing.Point(743, 316)
        Me.lbl_不正09.Name = "lbl_不正09"
        Me.lbl_不正09.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正09.TabIndex = 280
        Me.lbl_不正09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正10
        '
        Me.lbl_不正10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正10.Location = New System.Drawing.Point(743, 341)
        Me.lbl_不正10.Name = "lbl_不正10"
        Me.lbl_不正10.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正10.TabIndex = 281
        Me.lbl_不正10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正11
        '
        Me.lbl_不正11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正11.Location = New System.Drawing.Point(743, 366)
        Me.lbl_不正11.Name = "lbl_不正11"
        Me.lbl_不正11.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正11.TabIndex = 282
        Me.lbl_不正11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正12
        '
        Me.lbl_不正12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正12.Location = New System.Drawing.Point(743, 391)
        Me.lbl_不正12.Name = "lbl_不正12"
        Me.lbl_不正12.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正12.TabIndex = 283
        Me.lbl_不正12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正13
        '
        Me.lbl_不正13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正13.Location = New System.Drawing.Point(743, 416)
        Me.lbl_不正13.Name = "lbl_不正13"
        Me.lbl_不正13.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正13.TabIndex = 284
        Me.lbl_不正13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正14
        '
        Me.lbl_不正14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正14.Location = New System.Drawing.Point(743, 441)
        Me.lbl_不正14.Name = "lbl_不正14"
        Me.lbl_不正14.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正14.TabIndex = 285
        Me.lbl_不正14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正15
        '
        Me.lbl_不正15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正15.Location = New System.Drawing.Point(743, 466)
        Me.lbl_不正15.Name = "lbl_不正15"
        Me.lbl_不正15.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正15.TabIndex = 286
        Me.lbl_不正15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正16
        '
        Me.lbl_不正16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正16.Location = New System.Drawing.Point(743, 491)
        Me.lbl_不正16.Name = "lbl_不正16"
        Me.lbl_不正16.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正16.TabIndex = 287
        Me.lbl_不正16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正17
        '
        Me.lbl_不正17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正17.Location = New System.Drawing.Point(743, 516)
        Me.lbl_不正17.Name = "lbl_不正17"
        Me.lbl_不正17.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正17.TabIndex = 288
        Me.lbl_不正17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正18
        '
        Me.lbl_不正18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正18.Location = New System.Drawing.Point(743, 541)
        Me.lbl_不正18.Name = "lbl_不正18"
        Me.lbl_不正18.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正18.TabIndex = 289
        Me.lbl_不正18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正19
        '
        Me.lbl_不正19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正19.Location = New System.Drawing.Point(743, 566)
        Me.lbl_不正19.Name = "lbl_不正19"
        Me.lbl_不正19.Size = New System.Drawing.Size(85, 26)
        Me.lbl_不正19.TabIndex = 290
        Me.lbl_不正19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ckb_許可00
        '
        Me.ckb_許可00.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可00.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可00.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可00.Location = New System.Drawing.Point(837, 94)
        Me.ckb_許可00.Name = "ckb_許可00"
        Me.ckb_許可00.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可00.TabIndex = 0
        Me.ckb_許可00.Text = "許可"
        Me.ckb_許可00.ThreeState = True
        Me.ckb_許可00.UseVisualStyleBackColor = False
        '
        'ckb_許可01
        '
        Me.ckb_許可01.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可01.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可01.Location = New System.Drawing.Point(837, 119)
        Me.ckb_許可01.Name = "ckb_許可01"
        Me.ckb_許可01.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可01.TabIndex = 1
        Me.ckb_許可01.Text = "許可"
        Me.ckb_許可01.ThreeState = True
        Me.ckb_許可01.UseVisualStyleBackColor = False
        '
        'ckb_許可02
        '
        Me.ckb_許可02.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可02.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可02.Location = New System.Drawing.Point(837, 144)
        Me.ckb_許可02.Name = "ckb_許可02"
        Me.ckb_許可02.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可02.TabIndex = 2
        Me.ckb_許可02.Text = "許可"
        Me.ckb_許可02.ThreeState = True
        Me.ckb_許可02.UseVisualStyleBackColor = False
        '
        'ckb_許可03
        '
        Me.ckb_許可03.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可03.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可03.Location = New System.Drawing.Point(837, 169)
        Me.ckb_許可03.Name = "ckb_許可03"
        Me.ckb_許可03.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可03.TabIndex = 3
        Me.ckb_許可03.Text = "許可"
        Me.ckb_許可03.ThreeState = True
        Me.ckb_許可03.UseVisualStyleBackColor = False
        '
        'ckb_許可04
        '
        Me.ckb_許可04.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可04.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可04.Location = New System.Drawing.Point(837, 194)
        Me.ckb_許可04.Name = "ckb_許可04"
        Me.ckb_許可04.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可04.TabIndex = 4
        Me.ckb_許可04.Text = "許可"
        Me.ckb_許可04.ThreeState = True
        Me.ckb_許可04.UseVisualStyleBackColor = False
        '
        'ckb_許可05
        '
        Me.ckb_許可05.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可05.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可05.Location = New System.Drawing.Point(837, 219)
        Me.ckb_許可05.Name = "ckb_許可05"
        Me.ckb_許可05.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可05.TabIndex = 5
        Me.ckb_許可05.Text = "許可"
        Me.ckb_許可05.ThreeState = True
        Me.ckb_許可05.UseVisualStyleBackColor = False
        '
        'ckb_許可06
        '
        Me.ckb_許可06.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可06.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可06.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可06.Location = New System.Drawing.Point(837, 244)
        Me.ckb_許可06.Name = "ckb_許可06"
        Me.ckb_許可06.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可06.TabIndex = 6
        Me.ckb_許可06.Text = "許可"
        Me.ckb_許可06.ThreeState = True
        Me.ckb_許可06.UseVisualStyleBackColor = False
        '
        'ckb_許可07
        '
        Me.ckb_許可07.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可07.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可07.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可07.Location = New System.Drawing.Point(837, 269)
        Me.ckb_許可07.Name = "ckb_許可07"
        Me.ckb_許可07.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可07.TabIndex = 7
        Me.ckb_許可07.Text = "許可"
        Me.ckb_許可07.ThreeState = True
        Me.ckb_許可07.UseVisualStyleBackColor = False
        '
        'ckb_許可08
        '
        Me.ckb_許可08.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可08.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可08.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可08.Location = New System.Drawing.Point(837, 294)
        Me.ckb_許可08.Name = "ckb_許可08"
        Me.ckb_許可08.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可08.TabIndex = 8
        Me.ckb_許可08.Text = "許可"
        Me.ckb_許可08.ThreeState = True
        Me.ckb_許可08.UseVisualStyleBackColor = False
        '
        'ckb_許可09
        '
        Me.ckb_許可09.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可09.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可09.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可09.Location = New System.Drawing.Point(837, 319)
        Me.ckb_許可09.Name = "ckb_許可09"
        Me.ckb_許可09.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可09.TabIndex = 9
        Me.ckb_許可09.Text = "許可"
        Me.ckb_許可09.ThreeState = True
        Me.ckb_許可09.UseVisualStyleBackColor = False
        '
        'ckb_許可10
        '
        Me.ckb_許可10.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可10.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可10.Location = New System.Drawing.Point(837, 344)
        Me.ckb_許可10.Name = "ckb_許可10"
        Me.ckb_許可10.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可10.TabIndex = 10
        Me.ckb_許可10.Text = "許可"
        Me.ckb_許可10.ThreeState = True
        Me.ckb_許可10.UseVisualStyleBackColor = False
        '
        'ckb_許可11
        '
        Me.ckb_許可11.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可11.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可11.Location = New System.Drawing.Point(837, 369)
        Me.ckb_許可11.Name = "ckb_許可11"
        Me.ckb_許可11.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可11.TabIndex = 11
        Me.ckb_許可11.Text = "許可"
        Me.ckb_許可11.ThreeState = True
        Me.ckb_許可11.UseVisualStyleBackColor = False
        '
        'ckb_許可12
        '
        Me.ckb_許可12.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可12.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可12.Location = New System.Drawing.Point(837, 394)
        Me.ckb_許可12.Name = "ckb_許可12"
        Me.ckb_許可12.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可12.TabIndex = 12
        Me.ckb_許可12.Text = "許可"
        Me.ckb_許可12.ThreeState = True
        Me.ckb_許可12.UseVisualStyleBackColor = False
        '
        'ckb_許可13
        '
        Me.ckb_許可13.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可13.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可13.Location = New System.Drawing.Point(837, 419)
        Me.ckb_許可13.Name = "ckb_許可13"
        Me.ckb_許可13.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可13.TabIndex = 13
        Me.ckb_許可13.Text = "許可"
        Me.ckb_許可13.ThreeState = True
        Me.ckb_許可13.UseVisualStyleBackColor = False
        '
        'ckb_許可14
        '
        Me.ckb_許可14.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可14.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可14.Location = New System.Drawing.Point(837, 444)
        Me.ckb_許可14.Name = "ckb_許可14"
        Me.ckb_許可14.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可14.TabIndex = 14
        Me.ckb_許可14.Text = "許可"
        Me.ckb_許可14.ThreeState = True
        Me.ckb_許可14.UseVisualStyleBackColor = False
        '
        'ckb_許可15
        '
        Me.ckb_許可15.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可15.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可15.Location = New System.Drawing.Point(837, 469)
        Me.ckb_許可15.Name = "ckb_許可15"
        Me.ckb_許可15.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可15.TabIndex = 15
        Me.ckb_許可15.Text = "許可"
        Me.ckb_許可15.ThreeState = True
        Me.ckb_許可15.UseVisualStyleBackColor = False
        '
        'ckb_許可16
        '
        Me.ckb_許可16.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可16.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可16.Location = New System.Drawing.Point(837, 494)
        Me.ckb_許可16.Name = "ckb_許可16"
        Me.ckb_許可16.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可16.TabIndex = 16
        Me.ckb_許可16.Text = "許可"
        Me.ckb_許可16.ThreeState = True
        Me.ckb_許可16.UseVisualStyleBackColor = False
        '
        'ckb_許可17
        '
        Me.ckb_許可17.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可17.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可17.Location = New System.Drawing.Point(837, 519)
        Me.ckb_許可17.Name = "ckb_許可17"
        Me.ckb_許可17.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可17.TabIndex = 17
        Me.ckb_許可17.Text = "許可"
        Me.ckb_許可17.ThreeState = True
        Me.ckb_許可17.UseVisualStyleBackColor = False
        '
        'ckb_許可18
        '
        Me.ckb_許可18.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可18.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可18.Location = New System.Drawing.Point(837, 544)
        Me.ckb_許可18.Name = "ckb_許可18"
        Me.ckb_許可18.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可18.TabIndex = 18
        Me.ckb_許可18.Text = "許可"
        Me.ckb_許可18.ThreeState = True
        Me.ckb_許可18.UseVisualStyleBackColor = False
        '
        'ckb_許可19
        '
        Me.ckb_許可19.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可19.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.ckb_許可19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.ckb_許可19.Location = New System.Drawing.Point(837, 569)
        Me.ckb_許可19.Name = "ckb_許可19"
        Me.ckb_許可19.Size = New System.Drawing.Size(66, 19)
        Me.ckb_許可19.TabIndex = 19
        Me.ckb_許可19.Text = "許可"
        Me.ckb_許可19.ThreeState = True
        Me.ckb_許可19.UseVisualStyleBackColor = False
        '
        'lbl_許可00
        '
        Me.lbl_許可00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可00.Location = New System.Drawing.Point(829, 91)
        Me.lbl_許可00.Name = "lbl_許可00"
        Me.lbl_許可00.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可00.TabIndex = 291
        '
        'lbl_許可01
        '
        Me.lbl_許可01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可01.Location = New System.Drawing.Point(829, 116)
        Me.lbl_許可01.Name = "lbl_許可01"
        Me.lbl_許可01.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可01.TabIndex = 292
        '
        'lbl_許可02
        '
        Me.lbl_許可02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可02.Location = New System.Drawing.Point(829, 141)
        Me.lbl_許可02.Name = "lbl_許可02"
        Me.lbl_許可02.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可02.TabIndex = 293
        '
        'lbl_許可03
        '
        Me.lbl_許可03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可03.Location = New System.Drawing.Point(829, 166)
        Me.lbl_許可03.Name = "lbl_許可03"
        Me.lbl_許可03.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可03.TabIndex = 294
        '
        'lbl_許可04
        '
        Me.lbl_許可04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可04.Location = New System.Drawing.Point(829, 191)
        Me.lbl_許可04.Name = "lbl_許可04"
        Me.lbl_許可04.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可04.TabIndex = 295
        '
        'lbl_許可05
        '
        Me.lbl_許可05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可05.Location = New System.Drawing.Point(829, 216)
        Me.lbl_許可05.Name = "lbl_許可05"
        Me.lbl_許可05.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可05.TabIndex = 296
        '
        'lbl_許可06
        '
        Me.lbl_許可06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可06.Location = New System.Drawing.Point(829, 241)
        Me.lbl_許可06.Name = "lbl_許可06"
        Me.lbl_許可06.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可06.TabIndex = 297
        '
        'lbl_許可07
        '
        Me.lbl_許可07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可07.Location = New System.Drawing.Point(829, 266)
        Me.lbl_許可07.Name = "lbl_許可07"
        Me.lbl_許可07.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可07.TabIndex = 298
        '
        'lbl_許可08
        '
        Me.lbl_許可08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可08.Location = New System.Drawing.Point(829, 291)
        Me.lbl_許可08.Name = "lbl_許可08"
        Me.lbl_許可08.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可08.TabIndex = 299
        '
        'lbl_許可09
        '
        Me.lbl_許可09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可09.Location = New System.Drawing.Point(829, 316)
        Me.lbl_許可09.Name = "lbl_許可09"
        Me.lbl_許可09.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可09.TabIndex = 300
        '
        'lbl_許可10
        '
        Me.lbl_許可10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可10.Location = New System.Drawing.Point(829, 341)
        Me.lbl_許可10.Name = "lbl_許可10"
        Me.lbl_許可10.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可10.TabIndex = 301
        '
        'lbl_許可11
        '
        Me.lbl_許可11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可11.Location = New System.Drawing.Point(829, 366)
        Me.lbl_許可11.Name = "lbl_許可11"
        Me.lbl_許可11.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可11.TabIndex = 302
        '
        'lbl_許可12
        '
        Me.lbl_許可12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可12.Location = New System.Drawing.Point(829, 391)
        Me.lbl_許可12.Name = "lbl_許可12"
        Me.lbl_許可12.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可12.TabIndex = 303
        '
        'lbl_許可13
        '
        Me.lbl_許可13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可13.Location = New System.Drawing.Point(829, 416)
        Me.lbl_許可13.Name = "lbl_許可13"
        Me.lbl_許可13.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可13.TabIndex = 304
        '
        'lbl_許可14
        '
        Me.lbl_許可14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可14.Location = New System.Drawing.Point(829, 441)
        Me.lbl_許可14.Name = "lbl_許可14"
        Me.lbl_許可14.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可14.TabIndex = 305
        '
        'lbl_許可15
        '
        Me.lbl_許可15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可15.Location = New System.Drawing.Point(829, 466)
        Me.lbl_許可15.Name = "lbl_許可15"
        Me.lbl_許可15.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可15.TabIndex = 306
        '
        'lbl_許可16
        '
        Me.lbl_許可16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可16.Location = New System.Drawing.Point(829, 491)
        Me.lbl_許可16.Name = "lbl_許可16"
        Me.lbl_許可16.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可16.TabIndex = 307
        '
        'lbl_許可17
        '
        Me.lbl_許可17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可17.Location = New System.Drawing.Point(829, 516)
        Me.lbl_許可17.Name = "lbl_許可17"
        Me.lbl_許可17.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可17.TabIndex = 308
        '
        'lbl_許可18
        '
        Me.lbl_許可18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可18.Location = New System.Drawing.Point(829, 541)
        Me.lbl_許可18.Name = "lbl_許可18"
        Me.lbl_許可18.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可18.TabIndex = 309
        '
        'lbl_許可19
        '
        Me.lbl_許可19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可19.Location = New System.Drawing.Point(829, 566)
        Me.lbl_許可19.Name = "lbl_許可19"
        Me.lbl_許可19.Size = New System.Drawing.Size(80, 26)
        Me.lbl_許可19.TabIndex = 310
        '
        '要加療期間確認
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(950, 639)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!)
        Me.Controls.Add(Me.ckb_許可00)
        Me.Controls.Add(Me.ckb_許可01)
        Me.Controls.Add(Me.ckb_許可02)
        Me.Controls.Add(Me.ckb_許可03)
        Me.Controls.Add(Me.ckb_許可04)
        Me.Controls.Add(Me.ckb_許可05)
        Me.Controls.Add(Me.ckb_許可06)
        Me.Controls.Add(Me.ckb_許可07)
        Me.Controls.Add(Me.ckb_許可08)
        Me.Controls.Add(Me.ckb_許可09)
        Me.Controls.Add(Me.ckb_許可10)
        Me.Controls.Add(Me.ckb_許可11)
        Me.Controls.Add(Me.ckb_許可12)
        Me.Controls.Add(Me.ckb_許可13)
        Me.Controls.Add(Me.ckb_許可14)
        Me.Controls.Add(Me.ckb_許可15)
        Me.Controls.Add(Me.ckb_許可16)
        Me.Controls.Add(Me.ckb_許可17)
        Me.Controls.Add(Me.ckb_許可18)
        Me.Controls.Add(Me.ckb_許可19)
        Me.Controls.Add(Me.lbl_行00)
        Me.Controls.Add(Me.lbl_行01)
        Me.Controls.Add(Me.lbl_行02)
        Me.Controls.Add(Me.lbl_行03)
        Me.Controls.Add(Me.lbl_行04)
        Me.Controls.Add(Me.lbl_行05)
        Me.Controls.Add(Me.lbl_行06)
        Me.Controls.Add(Me.lbl_行07)
        Me.Controls.Add(Me.lbl_行08)
        Me.Controls.Add(Me.lbl_行09)
        Me.Controls.Add(Me.lbl_行10)
        Me.Controls.Add(Me.lbl_行11)
        Me.Controls.Add(Me.lbl_行12)
        Me.Controls.Add(Me.lbl_行13)
        Me.Controls.Add(Me.lbl_行14)
        Me.Controls.Add(Me.lbl_行15)
        Me.Controls.Add(Me.lbl_行16)
        Me.Controls.Add(Me.lbl_行17)
        Me.Controls.Add(Me.lbl_行18)
        Me.Controls.Add(Me.lbl_行19)
        Me.Controls.Add(Me.lbl_患者ID00)
        Me.Controls.Add(Me.lbl_患者ID01)
        Me.Controls.Add(Me.lbl_患者ID02)
        Me.Controls.Add(Me.lbl_患者ID03)
        Me.Controls.Add(Me.lbl_患者ID04)
        Me.Controls.Add(Me.lbl_患者ID05)
        Me.Controls.Add(Me.lbl_患者ID06)
        Me.Controls.Add(Me.lbl_患者ID07)
        Me.Controls.Add(Me.lbl_患者ID08)
        Me.Controls.Add(Me.lbl_患者ID09)
        Me.Controls.Add(Me.lbl_患者ID10)
        Me.Controls.Add(Me.lbl_患者ID11)
        Me.Controls.Add(Me.lbl_患者ID12)
        Me.Controls.Add(Me.lbl_患者ID13)
        Me.Controls.Add(Me.lbl_患者ID14)
        Me.Controls.Add(Me.lbl_患者ID15)
        Me.Controls.Add(Me.lbl_患者ID16)
        Me.Controls.Add(Me.lbl_患者ID17)
        Me.Controls.Add(Me.lbl_患者ID18)
        Me.Controls.Add(Me.lbl_患者ID19)
        Me.Controls.Add(Me.lbl_患者名00)
        Me.Controls.Add(Me.lbl_患者名01)
        Me.Controls.Add(Me.lbl_患者名02)
        Me.Controls.Add(Me.lbl_患者名03)
        Me.Controls.Add(Me.lbl_患者名04)
        Me.Controls.Add(Me.lbl_患者名05)
        Me.Controls.Add(Me.lbl_患者名06)
        Me.Controls.Add(Me.lbl_患者名07)
        Me.Controls.Add(Me.lbl_患者名08)
        Me.Controls.Add(Me.lbl_患者名09)
        Me.Controls.Add(Me.lbl_患者名10)
        Me.Controls.Add(Me.lbl_患者名11)
        Me.Controls.Add(Me.lbl_患者名12)
        Me.Controls.Add(Me.lbl_患者名13)
        Me.Controls.Add(Me.lbl_患者名14)
        Me.Controls.Add(Me.lbl_患者名15)
        Me.Controls.Add(Me.lbl_患者名16)
        Me.Controls.Add(Me.lbl_患者名17)
        Me.Controls.Add(Me.lbl_患者名18)
        Me.Controls.Add(Me.lbl_患者名19)
        Me.Controls.Add(Me.lbl_前回交付00)
        Me.Controls.Add(Me.lbl_前回交付01)
        Me.Controls.Add(Me.lbl_前回交付02)
        Me.Controls.Add(Me.lbl_前回交付03)
        Me.Controls.Add(Me.lbl_前回交付04)
        Me.Controls.Add(Me.lbl_前回交付05)
        Me.Controls.Add(Me.lbl_前回交付06)
        Me.Controls.Add(Me.lbl_前回交付07)
        Me.Controls.Add(Me.lbl_前回交付08)
        Me.Controls.Add(Me.lbl_前回交付09)
        Me.Controls.Add(Me.lbl_前回交付10)
        Me.Controls.Add(Me.lbl_前回交付11)
        Me.Controls.Add(Me.lbl_前回交付12)
        Me.Controls.Add(Me.lbl_前回交付13)
        Me.Controls.Add(Me.lbl_前回交付14)
        Me.Controls.Add(Me.lbl_前回交付15)
        Me.Controls.Add(Me.lbl_前回交付16)
        Me.Controls.Add(Me.lbl_前回交付17)
        Me.Controls.Add(Me.lbl_前回交付18)
        Me.Controls.Add(Me.lbl_前回交付19)
        Me.Controls.Add(Me.lbl_月平均00)
        Me.Controls.Add(Me.lbl_月平均01)
        Me.Controls.Add(Me.lbl_月平均02)
        Me.Controls.Add(Me.lbl_月平均03)
        Me.Controls.Add(Me.lbl_月平均04)
        Me.Controls.Add(Me.lbl_月平均05)
        Me.Controls.Add(Me.lbl_月平均06)
        Me.Controls.Add(Me.lbl_月平均07)
        Me.Controls.Add(Me.lbl_月平均08)
        Me.Controls.Add(Me.lbl_月平均09)
        Me.Controls.Add(Me.lbl_月平均10)
        Me.Controls.Add(Me.lbl_月平均11)
        Me.Controls.Add(Me.lbl_月平均12)
        Me.Controls.Add(Me.lbl_月平均13)
        Me.Controls.Add(Me.lbl_月平均14)
        Me.Controls.Add(Me.lbl_月平均15)
        Me.Controls.Add(Me.lbl_月平均16)
        Me.Controls.Add(Me.lbl_月平均17)
        Me.Controls.Add(Me.lbl_月平均18)
        Me.Controls.Add(Me.lbl_月平均19)
        Me.Controls.Add(Me.lbl_頻回00)
        Me.Controls.Add(Me.lbl_頻回01)
        Me.Controls.Add(Me.lbl_頻回02)
        Me.Controls.Add(Me.lbl_頻回03)
        Me.Controls.Add(Me.lbl_頻回04)
        Me.Controls.Add(Me.lbl_頻回05)
        Me.Controls.Add(Me.lbl_頻回06)
        Me.Controls.Add(Me.lbl_頻回07)
        Me.Controls.Add(Me.lbl_頻回08)
        Me.Controls.Add(Me.lbl_頻回09)
        Me.Controls.Add(Me.lbl_頻回10)
        Me.Controls.Add(Me.lbl_頻回11)
        Me.Controls.Add(Me.lbl_頻回12)
        Me.Controls.Add(Me.lbl_頻回13)
        Me.Controls.Add(Me.lbl_頻回14)
        Me.Controls.Add(Me.lbl_頻回15)
        Me.Controls.Add(Me.lbl_頻回16)
        Me.Controls.Add(Me.lbl_頻回17)
        Me.Controls.Add(Me.lbl_頻回18)
        Me.Controls.Add(Me.lbl_頻回19)
        Me.Controls.Add(Me.lbl_期間S00)
        Me.Controls.Add(Me.lbl_期間S01)
        Me.Controls.Add(Me.lbl_期間S02)
        Me.Controls.Add(Me.lbl_期間S03)
        Me.Controls.Add(Me.lbl_期間S04)
        Me.Controls.Add(Me.lbl_期間S05)
        Me.Controls.Add(Me.lbl_期間S06)
        Me.Controls.Add(Me.lbl_期間S07)
        Me.Controls.Add(Me.lbl_期間S08)
        Me.Controls.Add(Me.lbl_期間S09)
        Me.Controls.Add(Me.lbl_期間S10)
        Me.Controls.Add(Me.lbl_期間S11)
        Me.Controls.Add(Me.lbl_期間S12)
        Me.Controls.Add(Me.lbl_期間S13)
        Me.Controls.Add(Me.lbl_期間S14)
        Me.Controls.Add(Me.lbl_期間S15)
        Me.Controls.Add(Me.lbl_期間S16)
        Me.Controls.Add(Me.lbl_期間S17)
        Me.Controls.Add(Me.lbl_期間S18)
        Me.Controls.Add(Me.lbl_期間S19)
        Me.Controls.Add(Me.lbl_期間E00)
        Me.Controls.Add(Me.lbl_期間E01)
        Me.Controls.Add(Me.lbl_期間E02)
        Me.Controls.Add(Me.lbl_期間E03)
        Me.Controls.Add(Me.lbl_期間E04)
        Me.Controls.Add(Me.lbl_期間E05)
        Me.Controls.Add(Me.lbl_期間E06)
        Me.Controls.Add(Me.lbl_期間E07)
        Me.Controls.Add(Me.lbl_期間E08)
        Me.Controls.Add(Me.lbl_期間E09)
        Me.Controls.Add(Me.lbl_期間E10)
        Me.Controls.Add(Me.lbl_期間E11)
        Me.Controls.Add(Me.lbl_期間E12)
        Me.Controls.Add(Me.lbl_期間E13)
        Me.Controls.Add(Me.lbl_期間E14)
        Me.Controls.Add(Me.lbl_期間E15)
        Me.Controls.Add(Me.lbl_期間E16)
        Me.Controls.Add(Me.lbl_期間E17)
        Me.Controls.Add(Me.lbl_期間E18)
        Me.Controls.Add(Me.lbl_期間E19)
        Me.Controls.Add(Me.lbl_不正00)
        Me.Controls.Add(Me.lbl_不正01)
        Me.Controls.Add(Me.lbl_不正02)
        Me.Controls.Add(Me.lbl_不正03)
        Me.Controls.Add(Me.lbl_不正04)
        Me.Controls.Add(Me.lbl_不正05)
        Me.Controls.Add(Me.lbl_不正06)
        Me.Controls.Add(Me.lbl_不正07)
        Me.Controls.Add(Me.lbl_不正08)
        Me.Controls.Add(Me.lbl_不正09)
        Me.Controls.Add(Me.lbl_不正10)
        Me.Controls.Add(Me.lbl_不正11)
        Me.Controls.Add(Me.lbl_不正12)
        Me.Controls.Add(Me.lbl_不正13)
        Me.Controls.Add(Me.lbl_不正14)
        Me.Controls.Add(Me.lbl_不正15)
        Me.Controls.Add(Me.lbl_不正16)
        Me.Controls.Add(Me.lbl_不正17)
        Me.Controls.Add(Me.lbl_不正18)
        Me.Controls.Add(Me.lbl_不正19)
        Me.Controls.Add(Me.lbl_許可00)
        Me.Controls.Add(Me.lbl_許可01)
        Me.Controls.Add(Me.lbl_許可02)
        Me.Controls.Add(Me.lbl_許可03)
        Me.Controls.Add(Me.lbl_許可04)
        Me.Controls.Add(Me.lbl_許可05)
        Me.Controls.Add(Me.lbl_許可06)
        Me.Controls.Add(Me.lbl_許可07)
        Me.Controls.Add(Me.lbl_許可08)
        Me.Controls.Add(Me.lbl_許可09)
        Me.Controls.Add(Me.lbl_許可10)
        Me.Controls.Add(Me.lbl_許可11)
        Me.Controls.Add(Me.lbl_許可12)
        Me.Controls.Add(Me.lbl_許可13)
        Me.Controls.Add(Me.lbl_許可14)
        Me.Controls.Add(Me.lbl_許可15)
        Me.Controls.Add(Me.lbl_許可16)
        Me.Controls.Add(Me.lbl_許可17)
        Me.Controls.Add(Me.lbl_許可18)
        Me.Controls.Add(Me.lbl_許可19)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.VScrollBar)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.StatusStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ActiveControl = Me.ckb_許可00
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "要加療期間確認"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "要加療期間確認"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
