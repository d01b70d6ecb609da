Partial Class 連続印刷
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(連続印刷))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Btn_連続発行FLG = New System.Windows.Forms.Button()
        Me.Btn_領収書施術 = New System.Windows.Forms.Button()
        Me.Btn_データ入力 = New System.Windows.Forms.Button()
        Me.lbl_フリガナ = New System.Windows.Forms.Label()
        Me.HScrollBar = New System.Windows.Forms.HScrollBar()
        Me.Btn_施術録表面 = New System.Windows.Forms.Button()
        Me.Btn_レセプト = New System.Windows.Forms.Button()
        Me.Btn_施術録裏面 = New System.Windows.Forms.Button()
        Me.Btn_検索 = New System.Windows.Forms.Button()
        Me.lbl_連続印刷見出 = New System.Windows.Forms.Label()
        Me.lbl_枚数_組合 = New System.Windows.Forms.Label()
        Me.lbl_枚数_協会 = New System.Windows.Forms.Label()
        Me.Btn_チェックON = New System.Windows.Forms.Button()
        Me.lbl_枚数_退職者 = New System.Windows.Forms.Label()
        Me.Btn_チェックOFF = New System.Windows.Forms.Button()
        Me.lbl_枚数_共済 = New System.Windows.Forms.Label()
        Me.lbl_枚数_国保 = New System.Windows.Forms.Label()
        Me.lbl_枚数_後高 = New System.Windows.Forms.Label()
        Me.lbl_枚数_施術録裏 = New System.Windows.Forms.Label()
        Me.lbl_枚数_施術録表 = New System.Windows.Forms.Label()
        Me.Chk_共済 = New System.Windows.Forms.CheckBox()
        Me.Chk_組合 = New System.Windows.Forms.CheckBox()
        Me.Chk_協会 = New System.Windows.Forms.CheckBox()
        Me.Chk_退職者 = New System.Windows.Forms.CheckBox()
        Me.Chk_国保 = New System.Windows.Forms.CheckBox()
        Me.Chk_施術録表 = New System.Windows.Forms.CheckBox()
        Me.Chk_施術録裏 = New System.Windows.Forms.CheckBox()
        Me.Chk_後高 = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Btn_他データ入力用シート = New System.Windows.Forms.Button()
        Me.Btn_発行一覧表 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_患者ID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_保険種別CD = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl_保険者番号 = New System.Windows.Forms.Label()
        Me.lbl_施術別 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_必要枚数 = New System.Windows.Forms.Label()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Btn_プレビュー = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_枚数_状態記入書 = New System.Windows.Forms.Label()
        Me.Chk_状態記入書 = New System.Windows.Forms.CheckBox()
        Me.Btn_状態記入書 = New System.Windows.Forms.Button()
        Me.lbl_枚数_往療内訳表 = New System.Windows.Forms.Label()
        Me.Chk_往療内訳表 = New System.Windows.Forms.CheckBox()
        Me.Btn_往療内訳表 = New System.Windows.Forms.Button()
        Me.lbl_枚数_施術報告書 = New System.Windows.Forms.Label()
        Me.Chk_施術報告書 = New System.Windows.Forms.CheckBox()
        Me.Btn_施術報告書 = New System.Windows.Forms.Button()
        Me.rbtn_データ = New System.Windows.Forms.RadioButton()
        Me.rbtn_施術 = New System.Windows.Forms.RadioButton()
        Me.rbtn_標準 = New System.Windows.Forms.RadioButton()
        Me.Btn_様式用紙 = New System.Windows.Forms.Button()
        Me.Btn_様式用紙連続 = New System.Windows.Forms.Button()
        Me.lbl_償還払い = New System.Windows.Forms.Label()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 604)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(999, 23)
        Me.StatusStrip.TabIndex = 54
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(176, 18)
        Me.ToolStripStatusLabel.Text = "印刷（連続・個別）　起動中..."
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.lbl_当月度, Me.lbl_施術者名})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(999, 40)
        Me.ToolStrip見出.TabIndex = 34
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(231, 37)
        Me.ToolStripLabel1.Text = "印刷（連続・個別）"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ESC.ForeColor = System.Drawing.Color.White
        Me.Btn_ESC.Image = CType(resources.GetObject("Btn_ESC.Image"), System.Drawing.Image)
        Me.Btn_ESC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ESC.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_ESC.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.Size = New System.Drawing.Size(94, 37)
        Me.Btn_ESC.Text = " 終   了 "
        Me.Btn_ESC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.AutoSize = False
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(10, 40)
        '
        'lbl_当月度
        '
        Me.lbl_当月度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_当月度.ForeColor = System.Drawing.Color.White
        Me.lbl_当月度.Name = "lbl_当月度"
        Me.lbl_当月度.Size = New System.Drawing.Size(128, 37)
        Me.lbl_当月度.Text = "[ 88月度 ]"
        Me.lbl_当月度.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_施術者名
        '
        Me.lbl_施術者名.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者名.ForeColor = System.Drawing.Color.White
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Size = New System.Drawing.Size(120, 37)
        Me.lbl_施術者名.Text = "施術者名"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "Paper.gif")
        Me.ImageList.Images.SetKeyName(1, "PaperW.gif")
        '
        'Btn_連続発行FLG
        '
        Me.Btn_連続発行FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!)
        Me.Btn_連続発行FLG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_連続発行FLG.Image = CType(resources.GetObject("Btn_連続発行FLG.Image"), System.Drawing.Image)
        Me.Btn_連続発行FLG.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_連続発行FLG.Location = New System.Drawing.Point(50, 511)
        Me.Btn_連続発行FLG.Name = "Btn_連続発行FLG"
        Me.Btn_連続発行FLG.Size = New System.Drawing.Size(139, 50)
        Me.Btn_連続発行FLG.TabIndex = 27
        Me.Btn_連続発行FLG.Text = "連続印刷 設定"
        Me.Btn_連続発行FLG.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_連続発行FLG.UseVisualStyleBackColor = True
        '
        'Btn_領収書施術
        '
        Me.Btn_領収書施術.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!)
        Me.Btn_領収書施術.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_領収書施術.Location = New System.Drawing.Point(757, 274)
        Me.Btn_領収書施術.Name = "Btn_領収書施術"
        Me.Btn_領収書施術.Size = New System.Drawing.Size(180, 43)
        Me.Btn_領収書施術.TabIndex = 24
        Me.Btn_領収書施術.Text = "領収書"
        Me.Btn_領収書施術.UseVisualStyleBackColor = True
        '
        'Btn_データ入力
        '
        Me.Btn_データ入力.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!)
        Me.Btn_データ入力.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_データ入力.Location = New System.Drawing.Point(757, 360)
        Me.Btn_データ入力.Name = "Btn_データ入力"
        Me.Btn_データ入力.Size = New System.Drawing.Size(180, 43)
        Me.Btn_データ入力.TabIndex = 25
        Me.Btn_データ入力.Text = "データ入力用シート"
        Me.Btn_データ入力.UseVisualStyleBackColor = True
        '
        'lbl_フリガナ
        '
        Me.lbl_フリガナ.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_フリガナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_フリガナ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lbl_フリガナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_フリガナ.Location = New System.Drawing.Point(649, 120)
        Me.lbl_フリガナ.Name = "lbl_フリガナ"
        Me.lbl_フリガナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_フリガナ.Size = New System.Drawing.Size(212, 21)
        Me.lbl_フリガナ.TabIndex = 619
        Me.lbl_フリガナ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'HScrollBar
        '
        Me.HScrollBar.LargeChange = 1
        Me.HScrollBar.Location = New System.Drawing.Point(706, 198)
        Me.HScrollBar.Minimum = 1
        Me.HScrollBar.Name = "HScrollBar"
        Me.HScrollBar.Size = New System.Drawing.Size(232, 26)
        Me.HScrollBar.TabIndex = 17
        Me.HScrollBar.TabStop = True
        Me.HScrollBar.Value = 1
        '
        'Btn_施術録表面
        '
        Me.Btn_施術録表面.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_施術録表面.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術録表面.Location = New System.Drawing.Point(558, 231)
        Me.Btn_施術録表面.Name = "Btn_施術録表面"
        Me.Btn_施術録表面.Size = New System.Drawing.Size(180, 43)
        Me.Btn_施術録表面.TabIndex = 18
        Me.Btn_施術録表面.Text = "施術録 （表面）"
        Me.Btn_施術録表面.UseVisualStyleBackColor = True
        '
        'Btn_レセプト
        '
        Me.Btn_レセプト.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_レセプト.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_レセプト.Location = New System.Drawing.Point(558, 317)
        Me.Btn_レセプト.Name = "Btn_レセプト"
        Me.Btn_レセプト.Size = New System.Drawing.Size(180, 43)
        Me.Btn_レセプト.TabIndex = 20
        Me.Btn_レセプト.Text = "レセプト"
        Me.Btn_レセプト.UseVisualStyleBackColor = True
        '
        'Btn_施術録裏面
        '
        Me.Btn_施術録裏面.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_施術録裏面.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術録裏面.Location = New System.Drawing.Point(558, 274)
        Me.Btn_施術録裏面.Name = "Btn_施術録裏面"
        Me.Btn_施術録裏面.Size = New System.Drawing.Size(180, 43)
        Me.Btn_施術録裏面.TabIndex = 19
        Me.Btn_施術録裏面.Text = "施術録 （裏面）"
        Me.Btn_施術録裏面.UseVisualStyleBackColor = True
        '
        'Btn_検索
        '
        Me.Btn_検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_検索.Image = CType(resources.GetObject("Btn_検索.Image"), System.Drawing.Image)
        Me.Btn_検索.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_検索.Location = New System.Drawing.Point(863, 115)
        Me.Btn_検索.Name = "Btn_検索"
        Me.Btn_検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_検索.Size = New System.Drawing.Size(75, 52)
        Me.Btn_検索.TabIndex = 16
        Me.Btn_検索.TabStop = False
        Me.Btn_検索.Text = "検索" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " (F1)"
        Me.Btn_検索.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_検索.UseVisualStyleBackColor = False
        '
        'lbl_連続印刷見出
        '
        Me.lbl_連続印刷見出.AutoSize = True
        Me.lbl_連続印刷見出.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_連続印刷見出.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_連続印刷見出.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_連続印刷見出.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_連続印刷見出.Location = New System.Drawing.Point(48, 62)
        Me.lbl_連続印刷見出.Name = "lbl_連続印刷見出"
        Me.lbl_連続印刷見出.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_連続印刷見出.Size = New System.Drawing.Size(93, 20)
        Me.lbl_連続印刷見出.TabIndex = 0
        Me.lbl_連続印刷見出.Text = "連続印刷"
        Me.lbl_連続印刷見出.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_枚数_組合
        '
        Me.lbl_枚数_組合.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_組合.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_組合.Enabled = False
        Me.lbl_枚数_組合.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_組合.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_組合.Location = New System.Drawing.Point(442, 260)
        Me.lbl_枚数_組合.Name = "lbl_枚数_組合"
        Me.lbl_枚数_組合.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_組合.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_組合.TabIndex = 649
        Me.lbl_枚数_組合.Text = "999枚"
        Me.lbl_枚数_組合.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_枚数_協会
        '
        Me.lbl_枚数_協会.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_協会.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_協会.Enabled = False
        Me.lbl_枚数_協会.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_協会.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_協会.Location = New System.Drawing.Point(442, 221)
        Me.lbl_枚数_協会.Name = "lbl_枚数_協会"
        Me.lbl_枚数_協会.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_協会.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_協会.TabIndex = 648
        Me.lbl_枚数_協会.Text = "999枚"
        Me.lbl_枚数_協会.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_チェックON
        '
        Me.Btn_チェックON.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Btn_チェックON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_チェックON.Image = CType(resources.GetObject("Btn_チェックON.Image"), System.Drawing.Image)
        Me.Btn_チェックON.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_チェックON.Location = New System.Drawing.Point(47, 337)
        Me.Btn_チェックON.Name = "Btn_チェックON"
        Me.Btn_チェックON.Size = New System.Drawing.Size(86, 42)
        Me.Btn_チェックON.TabIndex = 11
        Me.Btn_チェックON.Text = "チェックON"
        Me.Btn_チェックON.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_チェックON.UseVisualStyleBackColor = True
        '
        'lbl_枚数_退職者
        '
        Me.lbl_枚数_退職者.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_退職者.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_退職者.Enabled = False
        Me.lbl_枚数_退職者.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_退職者.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_退職者.Location = New System.Drawing.Point(442, 144)
        Me.lbl_枚数_退職者.Name = "lbl_枚数_退職者"
        Me.lbl_枚数_退職者.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_退職者.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_退職者.TabIndex = 647
        Me.lbl_枚数_退職者.Text = "999枚"
        Me.lbl_枚数_退職者.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_チェックOFF
        '
        Me.Btn_チェックOFF.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Btn_チェックOFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_チェックOFF.Image = CType(resources.GetObject("Btn_チェックOFF.Image"), System.Drawing.Image)
        Me.Btn_チェックOFF.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_チェックOFF.Location = New System.Drawing.Point(133, 337)
        Me.Btn_チェックOFF.Name = "Btn_チェックOFF"
        Me.Btn_チェックOFF.Size = New System.Drawing.Size(86, 42)
        Me.Btn_チェックOFF.TabIndex = 12
        Me.Btn_チェックOFF.Text = "チェックOFF"
        Me.Btn_チェックOFF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_チェックOFF.UseVisualStyleBackColor = True
        '
        'lbl_枚数_共済
        '
        Me.lbl_枚数_共済.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_共済.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_共済.Enabled = False
        Me.lbl_枚数_共済.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_共済.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_共済.Location = New System.Drawing.Point(442, 299)
        Me.lbl_枚数_共済.Name = "lbl_枚数_共済"
        Me.lbl_枚数_共済.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_共済.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_共済.TabIndex = 646
        Me.lbl_枚数_共済.Text = "999枚"
        Me.lbl_枚数_共済.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_枚数_国保
        '
        Me.lbl_枚数_国保.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_国保.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_国保.Enabled = False
        Me.lbl_枚数_国保.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_国保.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_国保.Location = New System.Drawing.Point(442, 104)
        Me.lbl_枚数_国保.Name = "lbl_枚数_国保"
        Me.lbl_枚数_国保.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_国保.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_国保.TabIndex = 645
        Me.lbl_枚数_国保.Text = "999枚"
        Me.lbl_枚数_国保.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_枚数_後高
        '
        Me.lbl_枚数_後高.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_後高.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_後高.Enabled = False
        Me.lbl_枚数_後高.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_後高.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_後高.Location = New System.Drawing.Point(442, 184)
        Me.lbl_枚数_後高.Name = "lbl_枚数_後高"
        Me.lbl_枚数_後高.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_後高.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_後高.TabIndex = 644
        Me.lbl_枚数_後高.Text = "999枚"
        Me.lbl_枚数_後高.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_枚数_施術録裏
        '
        Me.lbl_枚数_施術録裏.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_施術録裏.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_施術録裏.Enabled = False
        Me.lbl_枚数_施術録裏.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_施術録裏.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_施術録裏.Location = New System.Drawing.Point(202, 144)
        Me.lbl_枚数_施術録裏.Name = "lbl_枚数_施術録裏"
        Me.lbl_枚数_施術録裏.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_施術録裏.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_施術録裏.TabIndex = 642
        Me.lbl_枚数_施術録裏.Text = "999枚"
        Me.lbl_枚数_施術録裏.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_枚数_施術録表
        '
        Me.lbl_枚数_施術録表.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_施術録表.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_施術録表.Enabled = False
        Me.lbl_枚数_施術録表.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_施術録表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_施術録表.Location = New System.Drawing.Point(202, 104)
        Me.lbl_枚数_施術録表.Name = "lbl_枚数_施術録表"
        Me.lbl_枚数_施術録表.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_施術録表.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_施術録表.TabIndex = 641
        Me.lbl_枚数_施術録表.Text = "999枚"
        Me.lbl_枚数_施術録表.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_共済
        '
        Me.Chk_共済.AutoSize = True
        Me.Chk_共済.Enabled = False
        Me.Chk_共済.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_共済.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_共済.Location = New System.Drawing.Point(290, 303)
        Me.Chk_共済.Name = "Chk_共済"
        Me.Chk_共済.Size = New System.Drawing.Size(108, 23)
        Me.Chk_共済.TabIndex = 10
        Me.Chk_共済.Text = "共済組合"
        Me.Chk_共済.UseVisualStyleBackColor = True
        '
        'Chk_組合
        '
        Me.Chk_組合.AutoSize = True
        Me.Chk_組合.Enabled = False
        Me.Chk_組合.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_組合.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_組合.Location = New System.Drawing.Point(290, 264)
        Me.Chk_組合.Name = "Chk_組合"
        Me.Chk_組合.Size = New System.Drawing.Size(150, 23)
        Me.Chk_組合.TabIndex = 9
        Me.Chk_組合.Text = "健康保険（組）"
        Me.Chk_組合.UseVisualStyleBackColor = True
        '
        'Chk_協会
        '
        Me.Chk_協会.AutoSize = True
        Me.Chk_協会.Enabled = False
        Me.Chk_協会.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_協会.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_協会.Location = New System.Drawing.Point(290, 225)
        Me.Chk_協会.Name = "Chk_協会"
        Me.Chk_協会.Size = New System.Drawing.Size(150, 23)
        Me.Chk_協会.TabIndex = 8
        Me.Chk_協会.Text = "健康保険（協）"
        Me.Chk_協会.UseVisualStyleBackColor = True
        '
        'Chk_退職者
        '
        Me.Chk_退職者.AutoSize = True
        Me.Chk_退職者.Enabled = False
        Me.Chk_退職者.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_退職者.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_退職者.Location = New System.Drawing.Point(290, 144)
        Me.Chk_退職者.Name = "Chk_退職者"
        Me.Chk_退職者.Size = New System.Drawing.Size(88, 23)
        Me.Chk_退職者.TabIndex = 6
        Me.Chk_退職者.Text = "退職者"
        Me.Chk_退職者.UseVisualStyleBackColor = True
        '
        'Chk_国保
        '
        Me.Chk_国保.AutoSize = True
        Me.Chk_国保.Enabled = False
        Me.Chk_国保.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_国保.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_国保.Location = New System.Drawing.Point(290, 104)
        Me.Chk_国保.Name = "Chk_国保"
        Me.Chk_国保.Size = New System.Drawing.Size(108, 23)
        Me.Chk_国保.TabIndex = 5
        Me.Chk_国保.Text = "国民健保"
        Me.Chk_国保.UseVisualStyleBackColor = True
        '
        'Chk_施術録表
        '
        Me.Chk_施術録表.AutoSize = True
        Me.Chk_施術録表.Enabled = False
        Me.Chk_施術録表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術録表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術録表.Location = New System.Drawing.Point(47, 104)
        Me.Chk_施術録表.Name = "Chk_施術録表"
        Me.Chk_施術録表.Size = New System.Drawing.Size(150, 23)
        Me.Chk_施術録表.TabIndex = 0
        Me.Chk_施術録表.Text = "施術録（表面）"
        Me.Chk_施術録表.UseVisualStyleBackColor = True
        '
        'Chk_施術録裏
        '
        Me.Chk_施術録裏.AutoSize = True
        Me.Chk_施術録裏.Enabled = False
        Me.Chk_施術録裏.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術録裏.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術録裏.Location = New System.Drawing.Point(47, 144)
        Me.Chk_施術録裏.Name = "Chk_施術録裏"
        Me.Chk_施術録裏.Size = New System.Drawing.Size(150, 23)
        Me.Chk_施術録裏.TabIndex = 1
        Me.Chk_施術録裏.Text = "施術録（裏面）"
        Me.Chk_施術録裏.UseVisualStyleBackColor = True
        '
        'Chk_後高
        '
        Me.Chk_後高.AutoSize = True
        Me.Chk_後高.Enabled = False
        Me.Chk_後高.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_後高.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後高.Location = New System.Drawing.Point(290, 184)
        Me.Chk_後高.Name = "Chk_後高"
        Me.Chk_後高.Size = New System.Drawing.Size(128, 23)
        Me.Chk_後高.TabIndex = 7
        Me.Chk_後高.Text = "後期高齢者"
        Me.Chk_後高.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(43, 479)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(136, 19)
        Me.Label8.TabIndex = 656
        Me.Label8.Text = "連続印刷 設定"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_他データ入力用シート
        '
        Me.Btn_他データ入力用シート.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!)
        Me.Btn_他データ入力用シート.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_他データ入力用シート.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_他データ入力用シート.Location = New System.Drawing.Point(618, 512)
        Me.Btn_他データ入力用シート.Name = "Btn_他データ入力用シート"
        Me.Btn_他データ入力用シート.Size = New System.Drawing.Size(156, 50)
        Me.Btn_他データ入力用シート.TabIndex = 32
        Me.Btn_他データ入力用シート.Text = "データ入力用シート"
        Me.Btn_他データ入力用シート.UseVisualStyleBackColor = True
        '
        'Btn_発行一覧表
        '
        Me.Btn_発行一覧表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!)
        Me.Btn_発行一覧表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_発行一覧表.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_発行一覧表.Location = New System.Drawing.Point(466, 512)
        Me.Btn_発行一覧表.Name = "Btn_発行一覧表"
        Me.Btn_発行一覧表.Size = New System.Drawing.Size(152, 50)
        Me.Btn_発行一覧表.TabIndex = 31
        Me.Btn_発行一覧表.Text = "発行一覧表"
        Me.Btn_発行一覧表.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(462, 479)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(170, 19)
        Me.Label9.TabIndex = 662
        Me.Label9.Text = "連続印刷（その他）"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(551, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(93, 20)
        Me.Label10.TabIndex = 663
        Me.Label10.Text = "個別印刷"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_患者ID
        '
        Me.txt_患者ID.AcceptsReturn = True
        Me.txt_患者ID.BackColor = System.Drawing.SystemColors.Window
        Me.txt_患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_患者ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_患者ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_患者ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_患者ID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_患者ID.Location = New System.Drawing.Point(649, 93)
        Me.txt_患者ID.MaxLength = 4
        Me.txt_患者ID.Name = "txt_患者ID"
        Me.txt_患者ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_患者ID.Size = New System.Drawing.Size(67, 26)
        Me.txt_患者ID.TabIndex = 15
        Me.txt_患者ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(723, 64)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(92, 13)
        Me.Label5.TabIndex = 695
        Me.Label5.Text = "lbl_保険種別CD"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label5.Visible = False
        '
        'lbl_保険種別CD
        '
        Me.lbl_保険種別CD.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_保険種別CD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_保険種別CD.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_保険種別CD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_保険種別CD.Location = New System.Drawing.Point(818, 63)
        Me.lbl_保険種別CD.Name = "lbl_保険種別CD"
        Me.lbl_保険種別CD.Size = New System.Drawing.Size(30, 17)
        Me.lbl_保険種別CD.TabIndex = 694
        Me.lbl_保険種別CD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_保険種別CD.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(727, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(88, 13)
        Me.Label15.TabIndex = 693
        Me.Label15.Text = "lbl_保険者番号"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label15.Visible = False
        '
        'lbl_保険者番号
        '
        Me.lbl_保険者番号.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_保険者番号.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_保険者番号.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_保険者番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_保険者番号.Location = New System.Drawing.Point(818, 45)
        Me.lbl_保険者番号.Name = "lbl_保険者番号"
        Me.lbl_保険者番号.Size = New System.Drawing.Size(30, 17)
        Me.lbl_保険者番号.TabIndex = 692
        Me.lbl_保険者番号.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_保険者番号.Visible = False
        '
        'lbl_施術別
        '
        Me.lbl_施術別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術別.Location = New System.Drawing.Point(819, 93)
        Me.lbl_施術別.Name = "lbl_施術別"
        Me.lbl_施術別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術別.Size = New System.Drawing.Size(42, 26)
        Me.lbl_施術別.TabIndex = 691
        Me.lbl_施術別.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.SteelBlue
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(728, 93)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(90, 26)
        Me.Label59.TabIndex = 690
        Me.Label59.Text = "施術別"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(558, 167)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(90, 26)
        Me.Label3.TabIndex = 689
        Me.Label3.Text = "保険種別"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_保険種別
        '
        Me.lbl_保険種別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_保険種別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_保険種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_保険種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_保険種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_保険種別.Location = New System.Drawing.Point(649, 167)
        Me.lbl_保険種別.Name = "lbl_保険種別"
        Me.lbl_保険種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_保険種別.Size = New System.Drawing.Size(154, 26)
        Me.lbl_保険種別.TabIndex = 688
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名
        '
        Me.lbl_患者名.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名.Location = New System.Drawing.Point(649, 140)
        Me.lbl_患者名.Name = "lbl_患者名"
        Me.lbl_患者名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者名.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名.TabIndex = 687
        Me.lbl_患者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(558, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(90, 46)
        Me.Label2.TabIndex = 685
        Me.Label2.Text = "患者名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(558, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(90, 26)
        Me.Label4.TabIndex = 684
        Me.Label4.Text = "患者ID"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Label6.Location = New System.Drawing.Point(561, 206)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 14)
        Me.Label6.TabIndex = 626
        Me.Label6.Text = "患者移動（フリガナ順）"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_必要枚数
        '
        Me.lbl_必要枚数.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_必要枚数.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_必要枚数.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_必要枚数.ForeColor = System.Drawing.Color.Navy
        Me.lbl_必要枚数.Location = New System.Drawing.Point(175, 397)
        Me.lbl_必要枚数.Name = "lbl_必要枚数"
        Me.lbl_必要枚数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_必要枚数.Size = New System.Drawing.Size(71, 34)
        Me.lbl_必要枚数.TabIndex = 653
        Me.lbl_必要枚数.Text = "0枚"
        Me.lbl_必要枚数.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Btn_印刷
        '
        Me.Btn_印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_印刷.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_印刷.Image = CType(resources.GetObject("Btn_印刷.Image"), System.Drawing.Image)
        Me.Btn_印刷.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_印刷.Location = New System.Drawing.Point(385, 389)
        Me.Btn_印刷.Name = "Btn_印刷"
        Me.Btn_印刷.Size = New System.Drawing.Size(125, 50)
        Me.Btn_印刷.TabIndex = 14
        Me.Btn_印刷.Text = "印　刷"
        Me.Btn_印刷.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_印刷.UseVisualStyleBackColor = True
        '
        'Btn_プレビュー
        '
        Me.Btn_プレビュー.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_プレビュー.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_プレビュー.Image = CType(resources.GetObject("Btn_プレビュー.Image"), System.Drawing.Image)
        Me.Btn_プレビュー.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_プレビュー.Location = New System.Drawing.Point(257, 389)
        Me.Btn_プレビュー.Name = "Btn_プレビュー"
        Me.Btn_プレビュー.Size = New System.Drawing.Size(125, 50)
        Me.Btn_プレビュー.TabIndex = 13
        Me.Btn_プレビュー.Text = "プレビュー"
        Me.Btn_プレビュー.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_プレビュー.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(44, 391)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(204, 48)
        Me.Label1.TabIndex = 654
        Me.Label1.Text = " 必要 用紙枚数"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(449, 489)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(515, 91)
        Me.Label11.TabIndex = 7
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(32, 489)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(178, 91)
        Me.Label13.TabIndex = 667
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(224, 479)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(201, 19)
        Me.Label7.TabIndex = 669
        Me.Label7.Text = "レセプト印刷様式 設定"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(217, 489)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(225, 91)
        Me.Label12.TabIndex = 670
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(32, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(489, 386)
        Me.Label14.TabIndex = 671
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(533, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(431, 386)
        Me.Label16.TabIndex = 672
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_枚数_状態記入書
        '
        Me.lbl_枚数_状態記入書.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_状態記入書.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_状態記入書.Enabled = False
        Me.lbl_枚数_状態記入書.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_状態記入書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_状態記入書.Location = New System.Drawing.Point(202, 299)
        Me.lbl_枚数_状態記入書.Name = "lbl_枚数_状態記入書"
        Me.lbl_枚数_状態記入書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_状態記入書.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_状態記入書.TabIndex = 697
        Me.lbl_枚数_状態記入書.Text = "999枚"
        Me.lbl_枚数_状態記入書.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_状態記入書
        '
        Me.Chk_状態記入書.AutoSize = True
        Me.Chk_状態記入書.Enabled = False
        Me.Chk_状態記入書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_状態記入書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_状態記入書.Location = New System.Drawing.Point(47, 303)
        Me.Chk_状態記入書.Name = "Chk_状態記入書"
        Me.Chk_状態記入書.Size = New System.Drawing.Size(128, 23)
        Me.Chk_状態記入書.TabIndex = 4
        Me.Chk_状態記入書.Text = "状態記入書"
        Me.Chk_状態記入書.UseVisualStyleBackColor = True
        '
        'Btn_状態記入書
        '
        Me.Btn_状態記入書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_状態記入書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_状態記入書.Location = New System.Drawing.Point(558, 403)
        Me.Btn_状態記入書.Name = "Btn_状態記入書"
        Me.Btn_状態記入書.Size = New System.Drawing.Size(180, 43)
        Me.Btn_状態記入書.TabIndex = 22
        Me.Btn_状態記入書.Text = "状態記入書"
        Me.Btn_状態記入書.UseVisualStyleBackColor = True
        '
        'lbl_枚数_往療内訳表
        '
        Me.lbl_枚数_往療内訳表.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_往療内訳表.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_往療内訳表.Enabled = False
        Me.lbl_枚数_往療内訳表.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_往療内訳表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_往療内訳表.Location = New System.Drawing.Point(202, 260)
        Me.lbl_枚数_往療内訳表.Name = "lbl_枚数_往療内訳表"
        Me.lbl_枚数_往療内訳表.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_往療内訳表.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_往療内訳表.TabIndex = 699
        Me.lbl_枚数_往療内訳表.Text = "999枚"
        Me.lbl_枚数_往療内訳表.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_往療内訳表
        '
        Me.Chk_往療内訳表.AutoSize = True
        Me.Chk_往療内訳表.Enabled = False
        Me.Chk_往療内訳表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_往療内訳表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_往療内訳表.Location = New System.Drawing.Point(47, 264)
        Me.Chk_往療内訳表.Name = "Chk_往療内訳表"
        Me.Chk_往療内訳表.Size = New System.Drawing.Size(128, 23)
        Me.Chk_往療内訳表.TabIndex = 3
        Me.Chk_往療内訳表.Text = "往療内訳表"
        Me.Chk_往療内訳表.UseVisualStyleBackColor = True
        '
        'Btn_往療内訳表
        '
        Me.Btn_往療内訳表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_往療内訳表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_往療内訳表.Location = New System.Drawing.Point(558, 360)
        Me.Btn_往療内訳表.Name = "Btn_往療内訳表"
        Me.Btn_往療内訳表.Size = New System.Drawing.Size(180, 43)
        Me.Btn_往療内訳表.TabIndex = 21
        Me.Btn_往療内訳表.Text = "往療内訳表"
        Me.Btn_往療内訳表.UseVisualStyleBackColor = True
        '
        'lbl_枚数_施術報告書
        '
        Me.lbl_枚数_施術報告書.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_枚数_施術報告書.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_枚数_施術報告書.Enabled = False
        Me.lbl_枚数_施術報告書.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_枚数_施術報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_枚数_施術報告書.Location = New System.Drawing.Point(202, 221)
        Me.lbl_枚数_施術報告書.Name = "lbl_枚数_施術報告書"
        Me.lbl_枚数_施術報告書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_枚数_施術報告書.Size = New System.Drawing.Size(65, 25)
        Me.lbl_枚数_施術報告書.TabIndex = 701
        Me.lbl_枚数_施術報告書.Text = "999枚"
        Me.lbl_枚数_施術報告書.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Chk_施術報告書
        '
        Me.Chk_施術報告書.AutoSize = True
        Me.Chk_施術報告書.Enabled = False
        Me.Chk_施術報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術報告書.Location = New System.Drawing.Point(47, 225)
        Me.Chk_施術報告書.Name = "Chk_施術報告書"
        Me.Chk_施術報告書.Size = New System.Drawing.Size(128, 23)
        Me.Chk_施術報告書.TabIndex = 2
        Me.Chk_施術報告書.Text = "施術報告書"
        Me.Chk_施術報告書.UseVisualStyleBackColor = True
        '
        'Btn_施術報告書
        '
        Me.Btn_施術報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_施術報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術報告書.Location = New System.Drawing.Point(757, 231)
        Me.Btn_施術報告書.Name = "Btn_施術報告書"
        Me.Btn_施術報告書.Size = New System.Drawing.Size(180, 43)
        Me.Btn_施術報告書.TabIndex = 23
        Me.Btn_施術報告書.Text = "施術報告書"
        Me.Btn_施術報告書.UseVisualStyleBackColor = True
        '
        'rbtn_データ
        '
        Me.rbtn_データ.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtn_データ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtn_データ.Location = New System.Drawing.Point(360, 514)
        Me.rbtn_データ.Name = "rbtn_データ"
        Me.rbtn_データ.Size = New System.Drawing.Size(63, 45)
        Me.rbtn_データ.TabIndex = 30
        Me.rbtn_データ.Text = "データ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷"
        Me.rbtn_データ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtn_データ.UseVisualStyleBackColor = True
        '
        'rbtn_施術
        '
        Me.rbtn_施術.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtn_施術.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtn_施術.Location = New System.Drawing.Point(298, 514)
        Me.rbtn_施術.Name = "rbtn_施術"
        Me.rbtn_施術.Size = New System.Drawing.Size(63, 45)
        Me.rbtn_施術.TabIndex = 29
        Me.rbtn_施術.Text = "施術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "のみ"
        Me.rbtn_施術.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtn_施術.UseVisualStyleBackColor = True
        '
        'rbtn_標準
        '
        Me.rbtn_標準.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtn_標準.Checked = True
        Me.rbtn_標準.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtn_標準.Location = New System.Drawing.Point(236, 514)
        Me.rbtn_標準.Name = "rbtn_標準"
        Me.rbtn_標準.Size = New System.Drawing.Size(63, 45)
        Me.rbtn_標準.TabIndex = 28
        Me.rbtn_標準.TabStop = True
        Me.rbtn_標準.Text = "標準" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷"
        Me.rbtn_標準.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtn_標準.UseVisualStyleBackColor = True
        '
        'Btn_様式用紙
        '
        Me.Btn_様式用紙.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_様式用紙.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_様式用紙.Location = New System.Drawing.Point(757, 403)
        Me.Btn_様式用紙.Name = "Btn_様式用紙"
        Me.Btn_様式用紙.Size = New System.Drawing.Size(180, 43)
        Me.Btn_様式用紙.TabIndex = 26
        Me.Btn_様式用紙.Text = "様式用紙（施術なし）"
        Me.Btn_様式用紙.UseVisualStyleBackColor = True
        '
        'Btn_様式用紙連続
        '
        Me.Btn_様式用紙連続.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_様式用紙連続.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_様式用紙連続.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_様式用紙連続.Location = New System.Drawing.Point(774, 512)
        Me.Btn_様式用紙連続.Name = "Btn_様式用紙連続"
        Me.Btn_様式用紙連続.Size = New System.Drawing.Size(175, 50)
        Me.Btn_様式用紙連続.TabIndex = 33
        Me.Btn_様式用紙連続.Text = "様式用紙（施術なし）"
        Me.Btn_様式用紙連続.UseVisualStyleBackColor = True
        '
        'lbl_償還払い
        '
        Me.lbl_償還払い.AutoSize = True
        Me.lbl_償還払い.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_償還払い.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_償還払い.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_償還払い.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_償還払い.Location = New System.Drawing.Point(806, 174)
        Me.lbl_償還払い.Name = "lbl_償還払い"
        Me.lbl_償還払い.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_償還払い.Size = New System.Drawing.Size(87, 16)
        Me.lbl_償還払い.TabIndex = 704
        Me.lbl_償還払い.Text = "（償還払い）"
        Me.lbl_償還払い.Visible = False
        '
        '連続印刷
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(999, 627)
        Me.Controls.Add(Me.lbl_償還払い)
        Me.Controls.Add(Me.Btn_様式用紙連続)
        Me.Controls.Add(Me.Btn_様式用紙)
        Me.Controls.Add(Me.rbtn_データ)
        Me.Controls.Add(Me.rbtn_施術)
        Me.Controls.Add(Me.rbtn_標準)
        Me.Controls.Add(Me.Btn_施術報告書)
        Me.Controls.Add(Me.lbl_枚数_施術報告書)
        Me.Controls.Add(Me.Chk_施術報告書)
        Me.Controls.Add(Me.Btn_往療内訳表)
        Me.Controls.Add(Me.lbl_枚数_往療内訳表)
        Me.Controls.Add(Me.Chk_往療内訳表)
        Me.Controls.Add(Me.Btn_状態記入書)
        Me.Controls.Add(Me.lbl_枚数_状態記入書)
        Me.Controls.Add(Me.Chk_状態記入書)
        Me.Controls.Add(Me.txt_患者ID)
        Me.Controls.Add(Me.lbl_必要枚数)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_連続印刷見出)
        Me.Controls.Add(Me.lbl_保険種別CD)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_保険者番号)
        Me.Controls.Add(Me.Btn_プレビュー)
        Me.Controls.Add(Me.lbl_施術別)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.lbl_枚数_施術録裏)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_枚数_施術録表)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Btn_領収書施術)
        Me.Controls.Add(Me.lbl_枚数_組合)
        Me.Controls.Add(Me.Btn_データ入力)
        Me.Controls.Add(Me.Btn_施術録表面)
        Me.Controls.Add(Me.lbl_枚数_協会)
        Me.Controls.Add(Me.Btn_施術録裏面)
        Me.Controls.Add(Me.Btn_他データ入力用シート)
        Me.Controls.Add(Me.Btn_レセプト)
        Me.Controls.Add(Me.Btn_チェックON)
        Me.Controls.Add(Me.lbl_フリガナ)
        Me.Controls.Add(Me.Btn_発行一覧表)
        Me.Controls.Add(Me.HScrollBar)
        Me.Controls.Add(Me.lbl_枚数_退職者)
        Me.Controls.Add(Me.Btn_検索)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Btn_チェックOFF)
        Me.Controls.Add(Me.Btn_連続発行FLG)
        Me.Controls.Add(Me.lbl_枚数_共済)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.lbl_枚数_国保)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.lbl_枚数_後高)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Chk_共済)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Chk_組合)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Chk_協会)
        Me.Controls.Add(Me.Chk_退職者)
        Me.Controls.Add(Me.Chk_施術録表)
        Me.Controls.Add(Me.Chk_国保)
        Me.Controls.Add(Me.Chk_後高)
        Me.Controls.Add(Me.Chk_施術録裏)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label16)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = True
        Me.Name = "連続印刷"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "連続印刷"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
