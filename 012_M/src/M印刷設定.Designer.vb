Partial Class M印刷設定
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M印刷設定))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txt_CD18 = New System.Windows.Forms.TextBox()
        Me.txt_CD17 = New System.Windows.Forms.TextBox()
        Me.txt_CD16 = New System.Windows.Forms.TextBox()
        Me.txt_CD15 = New System.Windows.Forms.TextBox()
        Me.lbl_行19 = New System.Windows.Forms.Label()
        Me.lbl_行18 = New System.Windows.Forms.Label()
        Me.lbl_行17 = New System.Windows.Forms.Label()
        Me.lbl_行16 = New System.Windows.Forms.Label()
        Me.lbl_行15 = New System.Windows.Forms.Label()
        Me.txt_CD19 = New System.Windows.Forms.TextBox()
        Me.VScrollBar = New System.Windows.Forms.VScrollBar()
        Me.txt_CD03 = New System.Windows.Forms.TextBox()
        Me.txt_CD02 = New System.Windows.Forms.TextBox()
        Me.txt_CD01 = New System.Windows.Forms.TextBox()
        Me.txt_CD00 = New System.Windows.Forms.TextBox()
        Me.txt_CD14 = New System.Windows.Forms.TextBox()
        Me.txt_CD13 = New System.Windows.Forms.TextBox()
        Me.txt_CD12 = New System.Windows.Forms.TextBox()
        Me.txt_CD11 = New System.Windows.Forms.TextBox()
        Me.txt_CD10 = New System.Windows.Forms.TextBox()
        Me.txt_CD09 = New System.Windows.Forms.TextBox()
        Me.txt_CD08 = New System.Windows.Forms.TextBox()
        Me.txt_CD07 = New System.Windows.Forms.TextBox()
        Me.txt_CD06 = New System.Windows.Forms.TextBox()
        Me.txt_CD05 = New System.Windows.Forms.TextBox()
        Me.lbl_行14 = New System.Windows.Forms.Label()
        Me.lbl_行13 = New System.Windows.Forms.Label()
        Me.lbl_行12 = New System.Windows.Forms.Label()
        Me.lbl_行11 = New System.Windows.Forms.Label()
        Me.lbl_行10 = New System.Windows.Forms.Label()
        Me.lbl_行09 = New System.Windows.Forms.Label()
        Me.lbl_行08 = New System.Windows.Forms.Label()
        Me.lbl_行07 = New System.Windows.Forms.Label()
        Me.lbl_行06 = New System.Windows.Forms.Label()
        Me.lbl_行05 = New System.Windows.Forms.Label()
        Me.lbl_行04 = New System.Windows.Forms.Label()
        Me.lbl_行03 = New System.Windows.Forms.Label()
        Me.lbl_行02 = New System.Windows.Forms.Label()
        Me.lbl_行01 = New System.Windows.Forms.Label()
        Me.lbl_行00 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_名称 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_CD04 = New System.Windows.Forms.TextBox()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_行削除 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.lbl_名称00 = New System.Windows.Forms.Label()
        Me.lbl_名称01 = New System.Windows.Forms.Label()
        Me.lbl_名称03 = New System.Windows.Forms.Label()
        Me.lbl_名称02 = New System.Windows.Forms.Label()
        Me.lbl_名称04 = New System.Windows.Forms.Label()
        Me.lbl_名称09 = New System.Windows.Forms.Label()
        Me.lbl_名称08 = New System.Windows.Forms.Label()
        Me.lbl_名称07 = New System.Windows.Forms.Label()
        Me.lbl_名称06 = New System.Windows.Forms.Label()
        Me.lbl_名称05 = New System.Windows.Forms.Label()
        Me.lbl_名称14 = New System.Windows.Forms.Label()
        Me.lbl_名称13 = New System.Windows.Forms.Label()
        Me.lbl_名称12 = New System.Windows.Forms.Label()
        Me.lbl_名称11 = New System.Windows.Forms.Label()
        Me.lbl_名称10 = New System.Windows.Forms.Label()
        Me.lbl_名称17 = New System.Windows.Forms.Label()
        Me.lbl_名称18 = New System.Windows.Forms.Label()
        Me.lbl_名称19 = New System.Windows.Forms.Label()
        Me.lbl_名称16 = New System.Windows.Forms.Label()
        Me.lbl_名称15 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Cmb_委任00 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任01 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任02 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任04 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任03 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任09 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任08 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任07 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任06 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任05 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任14 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任13 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任12 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任11 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任10 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任19 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任18 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任17 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任16 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任15 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chk_総括票19 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票18 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票17 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票16 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票15 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票14 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票13 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票12 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票11 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票10 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票09 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票08 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票07 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票06 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票05 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票04 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票03 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票02 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票01 = New System.Windows.Forms.CheckBox()
        Me.lbl_総括票19 = New System.Windows.Forms.Label()
        Me.lbl_総括票18 = New System.Windows.Forms.Label()
        Me.lbl_総括票17 = New System.Windows.Forms.Label()
        Me.lbl_総括票16 = New System.Windows.Forms.Label()
        Me.lbl_総括票15 = New System.Windows.Forms.Label()
        Me.lbl_総括票14 = New System.Windows.Forms.Label()
        Me.lbl_総括票13 = New System.Windows.Forms.Label()
        Me.lbl_総括票12 = New System.Windows.Forms.Label()
        Me.lbl_総括票11 = New System.Windows.Forms.Label()
        Me.lbl_総括票10 = New System.Windows.Forms.Label()
        Me.lbl_総括票09 = New System.Windows.Forms.Label()
        Me.lbl_総括票08 = New System.Windows.Forms.Label()
        Me.lbl_総括票07 = New System.Windows.Forms.Label()
        Me.lbl_総括票06 = New System.Windows.Forms.Label()
        Me.lbl_総括票05 = New System.Windows.Forms.Label()
        Me.lbl_総括票04 = New System.Windows.Forms.Label()
        Me.lbl_総括票03 = New System.Windows.Forms.Label()
        Me.lbl_総括票02 = New System.Windows.Forms.Label()
        Me.lbl_総括票01 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chk_総括票00 = New System.Windows.Forms.CheckBox()
        Me.lbl_総括票00 = New System.Windows.Forms.Label()
        Me.StatusStrip.SuspendLayout
        Me.ToolStrip見出.SuspendLayout
        Me.SuspendLayout
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 616)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(793, 23)
        Me.StatusStrip.TabIndex = 61
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.Font = New System.Drawing.Font("メイリオ", 9!)
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(116, 18)
        Me.StatusBarLabel.Text = "印刷設定　起動中..."
        '
        'txt_CD18
        '
        Me.txt_CD18.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD18.Location = New System.Drawing.Point(61, 543)
        Me.txt_CD18.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD18.MaxLength = 10
        Me.txt_CD18.Name = "txt_CD18"
        Me.txt_CD18.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD18.TabIndex = 72
        Me.txt_CD18.WordWrap = false
        '
        'txt_CD17
        '
        Me.txt_CD17.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD17.Location = New System.Drawing.Point(61, 518)
        Me.txt_CD17.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD17.MaxLength = 10
        Me.txt_CD17.Name = "txt_CD17"
        Me.txt_CD17.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD17.TabIndex = 68
        Me.txt_CD17.WordWrap = false
        '
        'txt_CD16
        '
        Me.txt_CD16.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD16.Location = New System.Drawing.Point(61, 493)
        Me.txt_CD16.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD16.MaxLength = 10
        Me.txt_CD16.Name = "txt_CD16"
        Me.txt_CD16.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD16.TabIndex = 64
        Me.txt_CD16.WordWrap = false
        '
        'txt_CD15
        '
        Me.txt_CD15.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD15.Location = New System.Drawing.Point(61, 468)
        Me.txt_CD15.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD15.MaxLength = 10
        Me.txt_CD15.Name = "txt_CD15"
        Me.txt_CD15.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD15.TabIndex = 60
        Me.txt_CD15.WordWrap = false
        '
        'lbl_行19
        '
        Me.lbl_行19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行19.ForeColor = System.Drawing.Color.White
        Me.lbl_行19.Location = New System.Drawing.Point(17, 569)
        Me.lbl_行19.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行19.Name = "lbl_行19"
        Me.lbl_行19.Size = New System.Drawing.Size(43, 25)
        Me.lbl_行19.TabIndex = 163
        Me.lbl_行19.Text = "20"
        Me.lbl_行19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行19.UseCompatibleTextRendering = true
        '
        'lbl_行18
        '
        Me.lbl_行18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行18.ForeColor = System.Drawing.Color.White
        Me.lbl_行18.Location = New System.Drawing.Point(17, 544)
        Me.lbl_行18.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行18.Name = "lbl_行18"
        Me.lbl_行18.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行18.TabIndex = 162
        Me.lbl_行18.Text = "19"
        Me.lbl_行18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行18.UseCompatibleTextRendering = true
        '
        'lbl_行17
        '
        Me.lbl_行17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行17.ForeColor = System.Drawing.Color.White
        Me.lbl_行17.Location = New System.Drawing.Point(17, 519)
        Me.lbl_行17.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行17.Name = "lbl_行17"
        Me.lbl_行17.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行17.TabIndex = 161
        Me.lbl_行17.Text = "18"
        Me.lbl_行17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行17.UseCompatibleTextRendering = true
        '
        'lbl_行16
        '
        Me.lbl_行16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行16.ForeColor = System.Drawing.Color.White
        Me.lbl_行16.Location = New System.Drawing.Point(17, 494)
        Me.lbl_行16.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行16.Name = "lbl_行16"
        Me.lbl_行16.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行16.TabIndex = 160
        Me.lbl_行16.Text = "17"
        Me.lbl_行16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行16.UseCompatibleTextRendering = true
        '
        'lbl_行15
        '
        Me.lbl_行15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行15.ForeColor = System.Drawing.Color.White
        Me.lbl_行15.Location = New System.Drawing.Point(17, 469)
        Me.lbl_行15.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行15.Name = "lbl_行15"
        Me.lbl_行15.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行15.TabIndex = 159
        Me.lbl_行15.Text = "16"
        Me.lbl_行15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行15.UseCompatibleTextRendering = true
        '
        'txt_CD19
        '
        Me.txt_CD19.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD19.Location = New System.Drawing.Point(61, 568)
        Me.txt_CD19.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD19.MaxLength = 10
        Me.txt_CD19.Name = "txt_CD19"
        Me.txt_CD19.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD19.TabIndex = 76
        Me.txt_CD19.WordWrap = false
        '
        'VScrollBar
        '
        Me.VScrollBar.LargeChange = 20
        Me.VScrollBar.Location = New System.Drawing.Point(749, 91)
        Me.VScrollBar.Maximum = 499
        Me.VScrollBar.Name = "VScrollBar"
        Me.VScrollBar.Size = New System.Drawing.Size(22, 504)
        Me.VScrollBar.TabIndex = 80
        '
        'txt_CD03
        '
        Me.txt_CD03.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD03.Location = New System.Drawing.Point(61, 166)
        Me.txt_CD03.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD03.MaxLength = 10
        Me.txt_CD03.Name = "txt_CD03"
        Me.txt_CD03.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD03.TabIndex = 12
        Me.txt_CD03.WordWrap = false
        '
        'txt_CD02
        '
        Me.txt_CD02.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD02.Location = New System.Drawing.Point(61, 141)
        Me.txt_CD02.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD02.MaxLength = 10
        Me.txt_CD02.Name = "txt_CD02"
        Me.txt_CD02.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD02.TabIndex = 8
        Me.txt_CD02.WordWrap = false
        '
        'txt_CD01
        '
        Me.txt_CD01.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD01.Location = New System.Drawing.Point(61, 116)
        Me.txt_CD01.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD01.MaxLength = 10
        Me.txt_CD01.Name = "txt_CD01"
        Me.txt_CD01.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD01.TabIndex = 4
        Me.txt_CD01.WordWrap = false
        '
        'txt_CD00
        '
        Me.txt_CD00.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD00.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD00.Location = New System.Drawing.Point(61, 91)
        Me.txt_CD00.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD00.MaxLength = 10
        Me.txt_CD00.Name = "txt_CD00"
        Me.txt_CD00.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD00.TabIndex = 0
        Me.txt_CD00.WordWrap = false
        '
        'txt_CD14
        '
        Me.txt_CD14.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD14.Location = New System.Drawing.Point(61, 443)
        Me.txt_CD14.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD14.MaxLength = 10
        Me.txt_CD14.Name = "txt_CD14"
        Me.txt_CD14.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD14.TabIndex = 56
        Me.txt_CD14.WordWrap = false
        '
        'txt_CD13
        '
        Me.txt_CD13.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD13.Location = New System.Drawing.Point(61, 418)
        Me.txt_CD13.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD13.MaxLength = 10
        Me.txt_CD13.Name = "txt_CD13"
        Me.txt_CD13.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD13.TabIndex = 52
        Me.txt_CD13.WordWrap = false
        '
        'txt_CD12
        '
        Me.txt_CD12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD12.Location = New System.Drawing.Point(61, 393)
        Me.txt_CD12.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD12.MaxLength = 10
        Me.txt_CD12.Name = "txt_CD12"
        Me.txt_CD12.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD12.TabIndex = 48
        Me.txt_CD12.WordWrap = false
        '
        'txt_CD11
        '
        Me.txt_CD11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD11.Location = New System.Drawing.Point(61, 368)
        Me.txt_CD11.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD11.MaxLength = 10
        Me.txt_CD11.Name = "txt_CD11"
        Me.txt_CD11.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD11.TabIndex = 44
        Me.txt_CD11.WordWrap = false
        '
        'txt_CD10
        '
        Me.txt_CD10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD10.Location = New System.Drawing.Point(61, 343)
        Me.txt_CD10.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD10.MaxLength = 10
        Me.txt_CD10.Name = "txt_CD10"
        Me.txt_CD10.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD10.TabIndex = 40
        Me.txt_CD10.WordWrap = false
        '
        'txt_CD09
        '
        Me.txt_CD09.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD09.Location = New System.Drawing.Point(61, 316)
        Me.txt_CD09.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD09.MaxLength = 10
        Me.txt_CD09.Name = "txt_CD09"
        Me.txt_CD09.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD09.TabIndex = 36
        Me.txt_CD09.WordWrap = false
        '
        'txt_CD08
        '
        Me.txt_CD08.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD08.Location = New System.Drawing.Point(61, 291)
        Me.txt_CD08.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD08.MaxLength = 10
        Me.txt_CD08.Name = "txt_CD08"
        Me.txt_CD08.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD08.TabIndex = 32
        Me.txt_CD08.WordWrap = false
        '
        'txt_CD07
        '
        Me.txt_CD07.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD07.Location = New System.Drawing.Point(61, 266)
        Me.txt_CD07.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD07.MaxLength = 10
        Me.txt_CD07.Name = "txt_CD07"
        Me.txt_CD07.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD07.TabIndex = 28
        Me.txt_CD07.WordWrap = false
        '
        'txt_CD06
        '
        Me.txt_CD06.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD06.Location = New System.Drawing.Point(61, 241)
        Me.txt_CD06.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD06.MaxLength = 10
        Me.txt_CD06.Name = "txt_CD06"
        Me.txt_CD06.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD06.TabIndex = 24
        Me.txt_CD06.WordWrap = false
        '
        'txt_CD05
        '
        Me.txt_CD05.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD05.Location = New System.Drawing.Point(61, 216)
        Me.txt_CD05.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD05.MaxLength = 10
        Me.txt_CD05.Name = "txt_CD05"
        Me.txt_CD05.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD05.TabIndex = 20
        Me.txt_CD05.WordWrap = false
        '
        'lbl_行14
        '
        Me.lbl_行14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行14.ForeColor = System.Drawing.Color.White
        Me.lbl_行14.Location = New System.Drawing.Point(17, 444)
        Me.lbl_行14.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行14.Name = "lbl_行14"
        Me.lbl_行14.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行14.TabIndex = 221
        Me.lbl_行14.Text = "15"
        Me.lbl_行14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行14.UseCompatibleTextRendering = true
        '
        'lbl_行13
        '
        Me.lbl_行13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行13.ForeColor = System.Drawing.Color.White
        Me.lbl_行13.Location = New System.Drawing.Point(17, 419)
        Me.lbl_行13.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行13.Name = "lbl_行13"
        Me.lbl_行13.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行13.TabIndex = 220
        Me.lbl_行13.Text = "14"
        Me.lbl_行13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行13.UseCompatibleTextRendering = true
        '
        'lbl_行12
        '
        Me.lbl_行12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行12.ForeColor = System.Drawing.Color.White
        Me.lbl_行12.Location = New System.Drawing.Point(17, 394)
        Me.lbl_行12.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行12.Name = "lbl_行12"
        Me.lbl_行12.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行12.TabIndex = 219
        Me.lbl_行12.Text = "13"
        Me.lbl_行12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行12.UseCompatibleTextRendering = true
        '
        'lbl_行11
        '
        Me.lbl_行11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行11.ForeColor = System.Drawing.Color.White
        Me.lbl_行11.Location = New System.Drawing.Point(17, 369)
        Me.lbl_行11.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行11.Name = "lbl_行11"
        Me.lbl_行11.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行11.TabIndex = 218
        Me.lbl_行11.Text = "12"
        Me.lbl_行11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行11.UseCompatibleTextRendering = true
        '
        'lbl_行10
        '
        Me.lbl_行10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行10.ForeColor = System.Drawing.Color.White
        Me.lbl_行10.Location = New System.Drawing.Point(17, 343)
        Me.lbl_行10.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行10.Name = "lbl_行10"
        Me.lbl_行10.Size = New System.Drawing.Size(43, 25)
        Me.lbl_行10.TabIndex = 217
        Me.lbl_行10.Text = "11"
        Me.lbl_行10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行10.UseCompatibleTextRendering = true
        '
        'lbl_行09
        '
        Me.lbl_行09.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行09.ForeColor = System.Drawing.Color.White
        Me.lbl_行09.Location = New System.Drawing.Point(17, 317)
        Me.lbl_行09.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行09.Name = "lbl_行09"
        Me.lbl_行09.Size = New System.Drawing.Size(43, 25)
        Me.lbl_行09.TabIndex = 216
        Me.lbl_行09.Text = "10"
        Me.lbl_行09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行09.UseCompatibleTextRendering = true
        '
        'lbl_行08
        '
        Me.lbl_行08.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行08.ForeColor = System.Drawing.Color.White
        Me.lbl_行08.Location = New System.Drawing.Point(17, 292)
        Me.lbl_行08.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行08.Name = "lbl_行08"
        Me.lbl_行08.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行08.TabIndex = 215
        Me.lbl_行08.Text = "9"
        Me.lbl_行08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行08.UseCompatibleTextRendering = true
        '
        'lbl_行07
        '
        Me.lbl_行07.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行07.ForeColor = System.Drawing.Color.White
        Me.lbl_行07.Location = New System.Drawing.Point(17, 267)
        Me.lbl_行07.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行07.Name = "lbl_行07"
        Me.lbl_行07.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行07.TabIndex = 214
        Me.lbl_行07.Text = "8"
        Me.lbl_行07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行07.UseCompatibleTextRendering = true
        '
        'lbl_行06
        '
        Me.lbl_行06.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行06.ForeColor = System.Drawing.Color.White
        Me.lbl_行06.Location = New System.Drawing.Point(17, 242)
        Me.lbl_行06.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行06.Name = "lbl_行06"
        Me.lbl_行06.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行06.TabIndex = 213
        Me.lbl_行06.Text = "7"
        Me.lbl_行06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行06.UseCompatibleTextRendering = true
        '
        'lbl_行05
        '
        Me.lbl_行05.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行05.ForeColor = System.Drawing.Color.White
        Me.lbl_行05.Location = New System.Drawing.Point(17, 217)
        Me.lbl_行05.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行05.Name = "lbl_行05"
        Me.lbl_行05.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行05.TabIndex = 212
        Me.lbl_行05.Text = "6"
        Me.lbl_行05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行05.UseCompatibleTextRendering = true
        '
        'lbl_行04
        '
        Me.lbl_行04.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行04.ForeColor = System.Drawing.Color.White
        Me.lbl_行04.Location = New System.Drawing.Point(17, 192)
        Me.lbl_行04.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行04.Name = "lbl_行04"
        Me.lbl_行04.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行04.TabIndex = 211
        Me.lbl_行04.Text = "5"
        Me.lbl_行04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行04.UseCompatibleTextRendering = true
        '
        'lbl_行03
        '
        Me.lbl_行03.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行03.ForeColor = System.Drawing.Color.White
        Me.lbl_行03.Location = New System.Drawing.Point(17, 167)
        Me.lbl_行03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行03.Name = "lbl_行03"
        Me.lbl_行03.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行03.TabIndex = 210
        Me.lbl_行03.Text = "4"
        Me.lbl_行03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行03.UseCompatibleTextRendering = true
        '
        'lbl_行02
        '
        Me.lbl_行02.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行02.ForeColor = System.Drawing.Color.White
        Me.lbl_行02.Location = New System.Drawing.Point(17, 142)
        Me.lbl_行02.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行02.Name = "lbl_行02"
        Me.lbl_行02.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行02.TabIndex = 209
        Me.lbl_行02.Text = "3"
        Me.lbl_行02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行02.UseCompatibleTextRendering = true
        '
        'lbl_行01
        '
        Me.lbl_行01.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行01.ForeColor = System.Drawing.Color.White
        Me.lbl_行01.Location = New System.Drawing.Point(17, 117)
        Me.lbl_行01.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行01.Name = "lbl_行01"
        Me.lbl_行01.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行01.TabIndex = 208
        Me.lbl_行01.Text = "2"
        Me.lbl_行01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行01.UseCompatibleTextRendering = true
        '
        'lbl_行00
        '
        Me.lbl_行00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_行00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行00.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行00.ForeColor = System.Drawing.Color.White
        Me.lbl_行00.Location = New System.Drawing.Point(17, 91)
        Me.lbl_行00.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行00.Name = "lbl_行00"
        Me.lbl_行00.Size = New System.Drawing.Size(43, 25)
        Me.lbl_行00.TabIndex = 207
        Me.lbl_行00.Text = "1"
        Me.lbl_行00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行00.UseCompatibleTextRendering = true
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 65)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 25)
        Me.Label4.TabIndex = 206
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = true
        '
        'lbl_名称
        '
        Me.lbl_名称.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.lbl_名称.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称.ForeColor = System.Drawing.Color.White
        Me.lbl_名称.Location = New System.Drawing.Point(170, 65)
        Me.lbl_名称.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_名称.Name = "lbl_名称"
        Me.lbl_名称.Size = New System.Drawing.Size(318, 25)
        Me.lbl_名称.TabIndex = 205
        Me.lbl_名称.Text = "保険者名"
        Me.lbl_名称.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_名称.UseCompatibleTextRendering = true
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(61, 65)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 25)
        Me.Label2.TabIndex = 204
        Me.Label2.Text = "保険者番号※"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = true
        '
        'txt_CD04
        '
        Me.txt_CD04.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD04.Location = New System.Drawing.Point(61, 191)
        Me.txt_CD04.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD04.MaxLength = 10
        Me.txt_CD04.Name = "txt_CD04"
        Me.txt_CD04.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD04.TabIndex = 16
        Me.txt_CD04.WordWrap = false
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = false
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.Btn_行削除, Me.ToolStripSeparator3})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(793, 40)
        Me.ToolStrip見出.TabIndex = 81
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(383, 37)
        Me.ToolStripLabel1.Text = "会長委任・償還払い 印刷設定"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ESC.ForeColor = System.Drawing.Color.White
        Me.Btn_ESC.Image = CType(resources.GetObject("Btn_ESC.Image"),System.Drawing.Image)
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
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'Btn_F12
        '
        Me.Btn_F12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_F12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_F12.ForeColor = System.Drawing.Color.White
        Me.Btn_F12.Image = CType(resources.GetObject("Btn_F12.Image"),System.Drawing.Image)
        Me.Btn_F12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_F12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_F12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_F12.Name = "Btn_F12"
        Me.Btn_F12.Size = New System.Drawing.Size(107, 37)
        Me.Btn_F12.Text = "保 存 F12"
        Me.Btn_F12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel2.AutoSize = false
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(40, 37)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 40)
        '
        'Btn_行削除
        '
        Me.Btn_行削除.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_行削除.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!)
        Me.Btn_行削除.ForeColor = System.Drawing.Color.White
        Me.Btn_行削除.Image = CType(resources.GetObject("Btn_行削除.Image"),System.Drawing.Image)
        Me.Btn_行削除.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_行削除.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_行削除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_行削除.Name = "Btn_行削除"
        Me.Btn_行削除.Size = New System.Drawing.Size(87, 37)
        Me.Btn_行削除.Text = "行削除"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 40)
        '
        'lbl_名称00
        '
        Me.lbl_名称00.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称00.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称00.Location = New System.Drawing.Point(169, 91)
        Me.lbl_名称00.Name = "lbl_名称00"
        Me.lbl_名称00.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称00.TabIndex = 1
        Me.lbl_名称00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称01
        '
        Me.lbl_名称01.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称01.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称01.Location = New System.Drawing.Point(169, 116)
        Me.lbl_名称01.Name = "lbl_名称01"
        Me.lbl_名称01.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称01.TabIndex = 5
        Me.lbl_名称01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称03
        '
        Me.lbl_名称03.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称03.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称03.Location = New System.Drawing.Point(169, 166)
        Me.lbl_名称03.Name = "lbl_名称03"
        Me.lbl_名称03.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称03.TabIndex = 13
        Me.lbl_名称03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称02
        '
        Me.lbl_名称02.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称02.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称02.Location = New System.Drawing.Point(169, 141)
        Me.lbl_名称02.Name = "lbl_名称02"
        Me.lbl_名称02.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称02.TabIndex = 9
        Me.lbl_名称02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称04
        '
        Me.lbl_名称04.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称04.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称04.Location = New System.Drawing.Point(169, 191)
        Me.lbl_名称04.Name = "lbl_名称04"
        Me.lbl_名称04.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称04.TabIndex = 17
        Me.lbl_名称04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称09
        '
        Me.lbl_名称09.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称09.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称09.Location = New System.Drawing.Point(169, 316)
        Me.lbl_名称09.Name = "lbl_名称09"
        Me.lbl_名称09.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称09.TabIndex = 37
        Me.lbl_名称09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称08
        '
        Me.lbl_名称08.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称08.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称08.Location = New System.Drawing.Point(169, 291)
        Me.lbl_名称08.Name = "lbl_名称08"
        Me.lbl_名称08.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称08.TabIndex = 33
        Me.lbl_名称08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称07
        '
        Me.lbl_名称07.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称07.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称07.Location = New System.Drawing.Point(169, 266)
        Me.lbl_名称07.Name = "lbl_名称07"
        Me.lbl_名称07.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称07.TabIndex = 29
        Me.lbl_名称07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称06
        '
        Me.lbl_名称06.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称06.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称06.Location = New System.Drawing.Point(169, 241)
        Me.lbl_名称06.Name = "lbl_名称06"
        Me.lbl_名称06.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称06.TabIndex = 25
        Me.lbl_名称06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称05
        '
        Me.lbl_名称05.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称05.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称05.Location = New System.Drawing.Point(169, 216)
        Me.lbl_名称05.Name = "lbl_名称05"
        Me.lbl_名称05.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称05.TabIndex = 21
        Me.lbl_名称05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称14
        '
        Me.lbl_名称14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称14.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称14.Location = New System.Drawing.Point(169, 443)
        Me.lbl_名称14.Name = "lbl_名称14"
        Me.lbl_名称14.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称14.TabIndex = 57
        Me.lbl_名称14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称13
        '
        Me.lbl_名称13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称13.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称13.Location = New System.Drawing.Point(169, 418)
        Me.lbl_名称13.Name = "lbl_名称13"
        Me.lbl_名称13.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称13.TabIndex = 53
        Me.lbl_名称13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称12
        '
        Me.lbl_名称12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称12.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称12.Location = New System.Drawing.Point(169, 393)
        Me.lbl_名称12.Name = "lbl_名称12"
        Me.lbl_名称12.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称12.TabIndex = 49
        Me.lbl_名称12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称11
        '
        Me.lbl_名称11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称11.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称11.Location = New System.Drawing.Point(169, 368)
        Me.lbl_名称11.Name = "lbl_名称11"
        Me.lbl_名称11.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称11.TabIndex = 45
        Me.lbl_名称11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称10
        '
        Me.lbl_名称10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称10.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称10.Location = New System.Drawing.Point(169, 343)
        Me.lbl_名称10.Name = "lbl_名称10"
        Me.lbl_名称10.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称10.TabIndex = 41
        Me.lbl_名称10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称17
        '
        Me.lbl_名称17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称17.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称17.Location = New System.Drawing.Point(169, 518)
        Me.lbl_名称17.Name = "lbl_名称17"
        Me.lbl_名称17.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称17.TabIndex = 69
        Me.lbl_名称17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称18
        '
        Me.lbl_名称18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称18.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称18.Location = New System.Drawing.Point(169, 543)
        Me.lbl_名称18.Name = "lbl_名称18"
        Me.lbl_名称18.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称18.TabIndex = 73
        Me.lbl_名称18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称19
        '
        Me.lbl_名称19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称19.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称19.Location = New System.Drawing.Point(169, 568)
        Me.lbl_名称19.Name = "lbl_名称19"
        Me.lbl_名称19.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称19.TabIndex = 77
        Me.lbl_名称19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称16
        '
        Me.lbl_名称16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称16.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称16.Location = New System.Drawing.Point(169, 493)
        Me.lbl_名称16.Name = "lbl_名称16"
        Me.lbl_名称16.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称16.TabIndex = 65
        Me.lbl_名称16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称15
        '
        Me.lbl_名称15.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称15.Font = New System.Drawing.Font("ＭＳ ゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称15.Location = New System.Drawing.Point(169, 468)
        Me.lbl_名称15.Name = "lbl_名称15"
        Me.lbl_名称15.Size = New System.Drawing.Size(320, 26)
        Me.lbl_名称15.TabIndex = 61
        Me.lbl_名称15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(490, 65)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(141, 25)
        Me.Label24.TabIndex = 246
        Me.Label24.Text = "委任／支払機関"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.UseCompatibleTextRendering = true
        '
        'Cmb_委任00
        '
        Me.Cmb_委任00.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任00.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任00.FormattingEnabled = true
        Me.Cmb_委任00.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任00.Location = New System.Drawing.Point(490, 91)
        Me.Cmb_委任00.Name = "Cmb_委任00"
        Me.Cmb_委任00.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任00.TabIndex = 1
        '
        'Cmb_委任01
        '
        Me.Cmb_委任01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任01.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任01.FormattingEnabled = true
        Me.Cmb_委任01.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任01.Location = New System.Drawing.Point(490, 116)
        Me.Cmb_委任01.Name = "Cmb_委任01"
        Me.Cmb_委任01.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任01.TabIndex = 5
        '
        'Cmb_委任02
        '
        Me.Cmb_委任02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任02.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任02.FormattingEnabled = true
        Me.Cmb_委任02.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任02.Location = New System.Drawing.Point(490, 141)
        Me.Cmb_委任02.Name = "Cmb_委任02"
        Me.Cmb_委任02.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任02.TabIndex = 9
        '
        'Cmb_委任04
        '
        Me.Cmb_委任04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任04.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任04.FormattingEnabled = true
        Me.Cmb_委任04.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任04.Location = New System.Drawing.Point(490, 191)
        Me.Cmb_委任04.Name = "Cmb_委任04"
        Me.Cmb_委任04.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任04.TabIndex = 17
        '
        'Cmb_委任03
        '
        Me.Cmb_委任03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任03.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任03.FormattingEnabled = true
        Me.Cmb_委任03.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任03.Location = New System.Drawing.Point(490, 166)
        Me.Cmb_委任03.Name = "Cmb_委任03"
        Me.Cmb_委任03.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任03.TabIndex = 13
        '
        'Cmb_委任09
        '
        Me.Cmb_委任09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任09.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任09.FormattingEnabled = true
        Me.Cmb_委任09.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任09.Location = New System.Drawing.Point(490, 316)
        Me.Cmb_委任09.Name = "Cmb_委任09"
        Me.Cmb_委任09.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任09.TabIndex = 37
        '
        'Cmb_委任08
        '
        Me.Cmb_委任08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任08.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任08.FormattingEnabled = true
        Me.Cmb_委任08.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任08.Location = New System.Drawing.Point(490, 291)
        Me.Cmb_委任08.Name = "Cmb_委任08"
        Me.Cmb_委任08.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任08.TabIndex = 33
        '
        'Cmb_委任07
        '
        Me.Cmb_委任07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任07.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任07.FormattingEnabled = true
        Me.Cmb_委任07.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任07.Location = New System.Drawing.Point(490, 266)
        Me.Cmb_委任07.Name = "Cmb_委任07"
        Me.Cmb_委任07.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任07.TabIndex = 29
        '
        'Cmb_委任06
        '
        Me.Cmb_委任06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任06.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任06.FormattingEnabled = true
        Me.Cmb_委任06.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任06.Location = New System.Drawing.Point(490, 241)
        Me.Cmb_委任06.Name = "Cmb_委任06"
        Me.Cmb_委任06.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任06.TabIndex = 25
        '
        'Cmb_委任05
        '
        Me.Cmb_委任05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任05.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任05.FormattingEnabled = true
        Me.Cmb_委任05.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任05.Location = New System.Drawing.Point(490, 216)
        Me.Cmb_委任05.Name = "Cmb_委任05"
        Me.Cmb_委任05.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任05.TabIndex = 21
        '
        'Cmb_委任14
        '
        Me.Cmb_委任14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任14.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任14.FormattingEnabled = true
        Me.Cmb_委任14.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任14.Location = New System.Drawing.Point(490, 443)
        Me.Cmb_委任14.Name = "Cmb_委任14"
        Me.Cmb_委任14.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任14.TabIndex = 57
        '
        'Cmb_委任13
        '
        Me.Cmb_委任13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任13.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任13.FormattingEnabled = true
        Me.Cmb_委任13.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任13.Location = New System.Drawing.Point(490, 418)
        Me.Cmb_委任13.Name = "Cmb_委任13"
        Me.Cmb_委任13.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任13.TabIndex = 53
        '
        'Cmb_委任12
        '
        Me.Cmb_委任12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任12.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任12.FormattingEnabled = true
        Me.Cmb_委任12.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任12.Location = New System.Drawing.Point(490, 393)
        Me.Cmb_委任12.Name = "Cmb_委任12"
        Me.Cmb_委任12.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任12.TabIndex = 49
        '
        'Cmb_委任11
        '
        Me.Cmb_委任11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任11.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任11.FormattingEnabled = true
        Me.Cmb_委任11.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任11.Location = New System.Drawing.Point(490, 368)
        Me.Cmb_委任11.Name = "Cmb_委任11"
        Me.Cmb_委任11.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任11.TabIndex = 45
        '
        'Cmb_委任10
        '
        Me.Cmb_委任10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任10.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任10.FormattingEnabled = true
        Me.Cmb_委任10.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任10.Location = New System.Drawing.Point(490, 343)
        Me.Cmb_委任10.Name = "Cmb_委任10"
        Me.Cmb_委任10.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任10.TabIndex = 41
        '
        'Cmb_委任19
        '
        Me.Cmb_委任19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任19.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任19.FormattingEnabled = true
        Me.Cmb_委任19.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任19.Location = New System.Drawing.Point(490, 568)
        Me.Cmb_委任19.Name = "Cmb_委任19"
        Me.Cmb_委任19.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任19.TabIndex = 77
        '
        'Cmb_委任18
        '
        Me.Cmb_委任18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任18.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任18.FormattingEnabled = true
        Me.Cmb_委任18.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任18.Location = New System.Drawing.Point(490, 543)
        Me.Cmb_委任18.Name = "Cmb_委任18"
        Me.Cmb_委任18.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任18.TabIndex = 73
        '
        'Cmb_委任17
        '
        Me.Cmb_委任17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任17.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任17.FormattingEnabled = true
        Me.Cmb_委任17.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任17.Location = New System.Drawing.Point(490, 518)
        Me.Cmb_委任17.Name = "Cmb_委任17"
        Me.Cmb_委任17.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任17.TabIndex = 69
        '
        'Cmb_委任16
        '
        Me.Cmb_委任16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任16.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任16.FormattingEnabled = true
        Me.Cmb_委任16.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任16.Location = New System.Drawing.Point(490, 493)
        Me.Cmb_委任16.Name = "Cmb_委任16"
        Me.Cmb_委任16.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任16.TabIndex = 65
        '
        'Cmb_委任15
        '
        Me.Cmb_委任15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任15.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任15.FormattingEnabled = true
        Me.Cmb_委任15.Items.AddRange(New Object() {"施術者", "代理人（会長）", "償還払い"})
        Me.Cmb_委任15.Location = New System.Drawing.Point(490, 468)
        Me.Cmb_委任15.Name = "Cmb_委任15"
        Me.Cmb_委任15.Size = New System.Drawing.Size(142, 26)
        Me.Cmb_委任15.TabIndex = 61
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(60, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(346, 15)
        Me.Label1.TabIndex = 674
        Me.Label1.Text = "※F1キーを押すと、保険者番号検索画面が起動します"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chk_総括票19
        '
        Me.chk_総括票19.AutoSize = true
        Me.chk_総括票19.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票19.Location = New System.Drawing.Point(641, 570)
        Me.chk_総括票19.Name = "chk_総括票19"
        Me.chk_総括票19.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票19.TabIndex = 697
        Me.chk_総括票19.Text = "集計しない"
        Me.chk_総括票19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票19.UseVisualStyleBackColor = false
        '
        'chk_総括票18
        '
        Me.chk_総括票18.AutoSize = true
        Me.chk_総括票18.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票18.Location = New System.Drawing.Point(641, 545)
        Me.chk_総括票18.Name = "chk_総括票18"
        Me.chk_総括票18.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票18.TabIndex = 696
        Me.chk_総括票18.Text = "集計しない"
        Me.chk_総括票18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票18.UseVisualStyleBackColor = false
        '
        'chk_総括票17
        '
        Me.chk_総括票17.AutoSize = true
        Me.chk_総括票17.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票17.Location = New System.Drawing.Point(641, 520)
        Me.chk_総括票17.Name = "chk_総括票17"
        Me.chk_総括票17.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票17.TabIndex = 690
        Me.chk_総括票17.Text = "集計しない"
        Me.chk_総括票17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票17.UseVisualStyleBackColor = false
        '
        'chk_総括票16
        '
        Me.chk_総括票16.AutoSize = true
        Me.chk_総括票16.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票16.Location = New System.Drawing.Point(641, 495)
        Me.chk_総括票16.Name = "chk_総括票16"
        Me.chk_総括票16.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票16.TabIndex = 694
        Me.chk_総括票16.Text = "集計しない"
        Me.chk_総括票16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票16.UseVisualStyleBackColor = false
        '
        'chk_総括票15
        '
        Me.chk_総括票15.AutoSize = true
        Me.chk_総括票15.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票15.Location = New System.Drawing.Point(641, 470)
        Me.chk_総括票15.Name = "chk_総括票15"
        Me.chk_総括票15.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票15.TabIndex = 693
        Me.chk_総括票15.Text = "集計しない"
        Me.chk_総括票15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票15.UseVisualStyleBackColor = false
        '
        'chk_総括票14
        '
        Me.chk_総括票14.AutoSize = true
        Me.chk_総括票14.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票14.Location = New System.Drawing.Point(641, 445)
        Me.chk_総括票14.Name = "chk_総括票14"
        Me.chk_総括票14.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票14.TabIndex = 692
        Me.chk_総括票14.Text = "集計しない"
        Me.chk_総括票14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票14.UseVisualStyleBackColor = false
        '
        'chk_総括票13
        '
        Me.chk_総括票13.AutoSize = true
        Me.chk_総括票13.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票13.Location = New System.Drawing.Point(641, 420)
        Me.chk_総括票13.Name = "chk_総括票13"
        Me.chk_総括票13.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票13.TabIndex = 691
        Me.chk_総括票13.Text = "集計しない"
        Me.chk_総括票13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票13.UseVisualStyleBackColor = false
        '
        'chk_総括票12
        '
        Me.chk_総括票12.AutoSize = true
        Me.chk_総括票12.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票12.Location = New System.Drawing.Point(641, 395)
        Me.chk_総括票12.Name = "chk_総括票12"
        Me.chk_総括票12.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票12.TabIndex = 689
        Me.chk_総括票12.Text = "集計しない"
        Me.chk_総括票12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票12.UseVisualStyleBackColor = false
        '
        'chk_総括票11
        '
        Me.chk_総括票11.AutoSize = true
        Me.chk_総括票11.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票11.Location = New System.Drawing.Point(641, 370)
        Me.chk_総括票11.Name = "chk_総括票11"
        Me.chk_総括票11.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票11.TabIndex = 688
        Me.chk_総括票11.Text = "集計しない"
        Me.chk_総括票11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票11.UseVisualStyleBackColor = false
        '
        'chk_総括票10
        '
        Me.chk_総括票10.AutoSize = true
        Me.chk_総括票10.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票10.Location = New System.Drawing.Point(641, 345)
        Me.chk_総括票10.Name = "chk_総括票10"
        Me.chk_総括票10.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票10.TabIndex = 687
        Me.chk_総括票10.Text = "集計しない"
        Me.chk_総括票10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票10.UseVisualStyleBackColor = false
        '
        'chk_総括票09
        '
        Me.chk_総括票09.AutoSize = true
        Me.chk_総括票09.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票09.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票09.Location = New System.Drawing.Point(641, 318)
        Me.chk_総括票09.Name = "chk_総括票09"
        Me.chk_総括票09.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票09.TabIndex = 686
        Me.chk_総括票09.Text = "集計しない"
        Me.chk_総括票09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票09.UseVisualStyleBackColor = false
        '
        'chk_総括票08
        '
        Me.chk_総括票08.AutoSize = true
        Me.chk_総括票08.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票08.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票08.Location = New System.Drawing.Point(641, 293)
        Me.chk_総括票08.Name = "chk_総括票08"
        Me.chk_総括票08.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票08.TabIndex = 685
        Me.chk_総括票08.Text = "集計しない"
        Me.chk_総括票08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票08.UseVisualStyleBackColor = false
        '
        'chk_総括票07
        '
        Me.chk_総括票07.AutoSize = true
        Me.chk_総括票07.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票07.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票07.Location = New System.Drawing.Point(641, 268)
        Me.chk_総括票07.Name = "chk_総括票07"
        Me.chk_総括票07.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票07.TabIndex = 684
        Me.chk_総括票07.Text = "集計しない"
        Me.chk_総括票07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票07.UseVisualStyleBackColor = false
        '
        'chk_総括票06
        '
        Me.chk_総括票06.AutoSize = true
        Me.chk_総括票06.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票06.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票06.Location = New System.Drawing.Point(641, 243)
        Me.chk_総括票06.Name = "chk_総括票06"
        Me.chk_総括票06.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票06.TabIndex = 683
        Me.chk_総括票06.Text = "集計しない"
        Me.chk_総括票06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票06.UseVisualStyleBackColor = false
        '
        'chk_総括票05
        '
        Me.chk_総括票05.AutoSize = true
        Me.chk_総括票05.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票05.Location = New System.Drawing.Point(641, 219)
        Me.chk_総括票05.Name = "chk_総括票05"
        Me.chk_総括票05.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票05.TabIndex = 682
        Me.chk_総括票05.Text = "集計しない"
        Me.chk_総括票05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票05.UseVisualStyleBackColor = false
        '
        'chk_総括票04
        '
        Me.chk_総括票04.AutoSize = true
        Me.chk_総括票04.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票04.Location = New System.Drawing.Point(641, 194)
        Me.chk_総括票04.Name = "chk_総括票04"
        Me.chk_総括票04.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票04.TabIndex = 681
        Me.chk_総括票04.Text = "集計しない"
        Me.chk_総括票04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票04.UseVisualStyleBackColor = false
        '
        'chk_総括票03
        '
        Me.chk_総括票03.AutoSize = true
        Me.chk_総括票03.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票03.Location = New System.Drawing.Point(641, 169)
        Me.chk_総括票03.Name = "chk_総括票03"
        Me.chk_総括票03.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票03.TabIndex = 680
        Me.chk_総括票03.Text = "集計しない"
        Me.chk_総括票03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票03.UseVisualStyleBackColor = false
        '
        'chk_総括票02
        '
        Me.chk_総括票02.AutoSize = true
        Me.chk_総括票02.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票02.Location = New System.Drawing.Point(641, 144)
        Me.chk_総括票02.Name = "chk_総括票02"
        Me.chk_総括票02.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票02.TabIndex = 679
        Me.chk_総括票02.Text = "集計しない"
        Me.chk_総括票02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票02.UseVisualStyleBackColor = false
        '
        'chk_総括票01
        '
        Me.chk_総括票01.AutoSize = true
        Me.chk_総括票01.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票01.Location = New System.Drawing.Point(641, 119)
        Me.chk_総括票01.Name = "chk_総括票01"
        Me.chk_総括票01.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票01.TabIndex = 678
        Me.chk_総括票01.Text = "集計しない"
        Me.chk_総括票01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票01.UseVisualStyleBackColor = false
        '
        'lbl_総括票19
        '
        Me.lbl_総括票19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票19.Location = New System.Drawing.Point(633, 568)
        Me.lbl_総括票19.Name = "lbl_総括票19"
        Me.lbl_総括票19.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票19.TabIndex = 717
        Me.lbl_総括票19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票18
        '
        Me.lbl_総括票18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票18.Location = New System.Drawing.Point(633, 543)
        Me.lbl_総括票18.Name = "lbl_総括票18"
        Me.lbl_総括票18.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票18.TabIndex = 716
        Me.lbl_総括票18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票17
        '
        Me.lbl_総括票17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票17.Location = New System.Drawing.Point(633, 518)
        Me.lbl_総括票17.Name = "lbl_総括票17"
        Me.lbl_総括票17.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票17.TabIndex = 695
        Me.lbl_総括票17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票16
        '
        Me.lbl_総括票16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票16.Location = New System.Drawing.Point(633, 493)
        Me.lbl_総括票16.Name = "lbl_総括票16"
        Me.lbl_総括票16.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票16.TabIndex = 715
        Me.lbl_総括票16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票15
        '
        Me.lbl_総括票15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票15.Location = New System.Drawing.Point(633, 468)
        Me.lbl_総括票15.Name = "lbl_総括票15"
        Me.lbl_総括票15.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票15.TabIndex = 714
        Me.lbl_総括票15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票14
        '
        Me.lbl_総括票14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票14.Location = New System.Drawing.Point(633, 443)
        Me.lbl_総括票14.Name = "lbl_総括票14"
        Me.lbl_総括票14.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票14.TabIndex = 713
        Me.lbl_総括票14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票13
        '
        Me.lbl_総括票13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票13.Location = New System.Drawing.Point(633, 418)
        Me.lbl_総括票13.Name = "lbl_総括票13"
        Me.lbl_総括票13.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票13.TabIndex = 712
        Me.lbl_総括票13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票12
        '
        Me.lbl_総括票12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票12.Location = New System.Drawing.Point(633, 393)
        Me.lbl_総括票12.Name = "lbl_総括票12"
        Me.lbl_総括票12.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票12.TabIndex = 711
        Me.lbl_総括票12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票11
        '
        Me.lbl_総括票11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票11.Location = New System.Drawing.Point(633, 368)
        Me.lbl_総括票11.Name = "lbl_総括票11"
        Me.lbl_総括票11.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票11.TabIndex = 710
        Me.lbl_総括票11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票10
        '
        Me.lbl_総括票10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票10.Location = New System.Drawing.Point(633, 343)
        Me.lbl_総括票10.Name = "lbl_総括票10"
        Me.lbl_総括票10.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票10.TabIndex = 709
        Me.lbl_総括票10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票09
        '
        Me.lbl_総括票09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票09.Location = New System.Drawing.Point(633, 316)
        Me.lbl_総括票09.Name = "lbl_総括票09"
        Me.lbl_総括票09.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票09.TabIndex = 708
        Me.lbl_総括票09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票08
        '
        Me.lbl_総括票08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票08.Location = New System.Drawing.Point(633, 291)
        Me.lbl_総括票08.Name = "lbl_総括票08"
        Me.lbl_総括票08.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票08.TabIndex = 707
        Me.lbl_総括票08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票07
        '
        Me.lbl_総括票07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票07.Location = New System.Drawing.Point(633, 266)
        Me.lbl_総括票07.Name = "lbl_総括票07"
        Me.lbl_総括票07.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票07.TabIndex = 706
        Me.lbl_総括票07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票06
        '
        Me.lbl_総括票06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票06.Location = New System.Drawing.Point(633, 241)
        Me.lbl_総括票06.Name = "lbl_総括票06"
        Me.lbl_総括票06.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票06.TabIndex = 705
        Me.lbl_総括票06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票05
        '
        Me.lbl_総括票05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票05.Location = New System.Drawing.Point(633, 216)
        Me.lbl_総括票05.Name = "lbl_総括票05"
        Me.lbl_総括票05.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票05.TabIndex = 704
        Me.lbl_総括票05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票04
        '
        Me.lbl_総括票04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票04.Location = New System.Drawing.Point(633, 191)
        Me.lbl_総括票04.Name = "lbl_総括票04"
        Me.lbl_総括票04.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票04.TabIndex = 703
        Me.lbl_総括票04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票03
        '
        Me.lbl_総括票03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票03.Location = New System.Drawing.Point(633, 166)
        Me.lbl_総括票03.Name = "lbl_総括票03"
        Me.lbl_総括票03.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票03.TabIndex = 702
        Me.lbl_総括票03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票02
        '
        Me.lbl_総括票02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票02.Location = New System.Drawing.Point(633, 141)
        Me.lbl_総括票02.Name = "lbl_総括票02"
        Me.lbl_総括票02.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票02.TabIndex = 701
        Me.lbl_総括票02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票01
        '
        Me.lbl_総括票01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票01.Location = New System.Drawing.Point(633, 116)
        Me.lbl_総括票01.Name = "lbl_総括票01"
        Me.lbl_総括票01.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票01.TabIndex = 700
        Me.lbl_総括票01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(633, 65)
        Me.Label26.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(115, 25)
        Me.Label26.TabIndex = 699
        Me.Label26.Text = "総括票(Ⅰ)(Ⅱ)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.UseCompatibleTextRendering = true
        '
        'chk_総括票00
        '
        Me.chk_総括票00.AutoSize = true
        Me.chk_総括票00.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票00.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票00.Location = New System.Drawing.Point(641, 94)
        Me.chk_総括票00.Name = "chk_総括票00"
        Me.chk_総括票00.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票00.TabIndex = 677
        Me.chk_総括票00.Text = "集計しない"
        Me.chk_総括票00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票00.UseVisualStyleBackColor = false
        '
        'lbl_総括票00
        '
        Me.lbl_総括票00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票00.Location = New System.Drawing.Point(633, 91)
        Me.lbl_総括票00.Name = "lbl_総括票00"
        Me.lbl_総括票00.Size = New System.Drawing.Size(115, 26)
        Me.lbl_総括票00.TabIndex = 698
        Me.lbl_総括票00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'M印刷設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(793, 639)
        Me.Controls.Add(Me.chk_総括票19)
        Me.Controls.Add(Me.chk_総括票18)
        Me.Controls.Add(Me.chk_総括票17)
        Me.Controls.Add(Me.chk_総括票16)
        Me.Controls.Add(Me.chk_総括票15)
        Me.Controls.Add(Me.chk_総括票14)
        Me.Controls.Add(Me.chk_総括票13)
        Me.Controls.Add(Me.chk_総括票12)
        Me.Controls.Add(Me.chk_総括票11)
        Me.Controls.Add(Me.chk_総括票10)
        Me.Controls.Add(Me.chk_総括票09)
        Me.Controls.Add(Me.chk_総括票08)
        Me.Controls.Add(Me.chk_総括票07)
        Me.Controls.Add(Me.chk_総括票06)
        Me.Controls.Add(Me.chk_総括票05)
        Me.Controls.Add(Me.chk_総括票04)
        Me.Controls.Add(Me.chk_総括票03)
        Me.Controls.Add(Me.chk_総括票02)
        Me.Controls.Add(Me.chk_総括票01)
        Me.Controls.Add(Me.lbl_総括票19)
        Me.Controls.Add(Me.lbl_総括票18)
        Me.Controls.Add(Me.lbl_総括票17)
        Me.Controls.Add(Me.lbl_総括票16)
        Me.Controls.Add(Me.lbl_総括票15)
        Me.Controls.Add(Me.lbl_総括票14)
        Me.Controls.Add(Me.lbl_総括票13)
        Me.Controls.Add(Me.lbl_総括票12)
        Me.Controls.Add(Me.lbl_総括票11)
        Me.Controls.Add(Me.lbl_総括票10)
        Me.Controls.Add(Me.lbl_総括票09)
        Me.Controls.Add(Me.lbl_総括票08)
        Me.Controls.Add(Me.lbl_総括票07)
        Me.Controls.Add(Me.lbl_総括票06)
        Me.Controls.Add(Me.lbl_総括票05)
        Me.Controls.Add(Me.lbl_総括票04)
        Me.Controls.Add(Me.lbl_総括票03)
        Me.Controls.Add(Me.lbl_総括票02)
        Me.Controls.Add(Me.lbl_総括票01)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.chk_総括票00)
        Me.Controls.Add(Me.lbl_総括票00)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cmb_委任19)
        Me.Controls.Add(Me.Cmb_委任18)
        Me.Controls.Add(Me.Cmb_委任17)
        Me.Controls.Add(Me.Cmb_委任16)
        Me.Controls.Add(Me.Cmb_委任15)
        Me.Controls.Add(Me.Cmb_委任14)
        Me.Controls.Add(Me.Cmb_委任13)
        Me.Controls.Add(Me.Cmb_委任12)
        Me.Controls.Add(Me.Cmb_委任11)
        Me.Controls.Add(Me.Cmb_委任10)
        Me.Controls.Add(Me.Cmb_委任09)
        Me.Controls.Add(Me.Cmb_委任08)
        Me.Controls.Add(Me.Cmb_委任07)
        Me.Controls.Add(Me.Cmb_委任06)
        Me.Controls.Add(Me.Cmb_委任05)
        Me.Controls.Add(Me.Cmb_委任04)
        Me.Controls.Add(Me.Cmb_委任03)
        Me.Controls.Add(Me.Cmb_委任02)
        Me.Controls.Add(Me.Cmb_委任01)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Cmb_委任00)
        Me.Controls.Add(Me.lbl_名称17)
        Me.Controls.Add(Me.lbl_名称18)
        Me.Controls.Add(Me.lbl_名称19)
        Me.Controls.Add(Me.lbl_名称16)
        Me.Controls.Add(Me.lbl_名称15)
        Me.Controls.Add(Me.lbl_名称14)
        Me.Controls.Add(Me.lbl_名称13)
        Me.Controls.Add(Me.lbl_名称12)
        Me.Controls.Add(Me.lbl_名称11)
        Me.Controls.Add(Me.lbl_名称10)
        Me.Controls.Add(Me.lbl_名称09)
        Me.Controls.Add(Me.lbl_名称08)
        Me.Controls.Add(Me.lbl_名称07)
        Me.Controls.Add(Me.lbl_名称06)
        Me.Controls.Add(Me.lbl_名称05)
        Me.Controls.Add(Me.lbl_名称04)
        Me.Controls.Add(Me.lbl_名称03)
        Me.Controls.Add(Me.lbl_名称02)
        Me.Controls.Add(Me.lbl_名称01)
        Me.Controls.Add(Me.lbl_名称00)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.txt_CD18)
        Me.Controls.Add(Me.txt_CD03)
        Me.Controls.Add(Me.txt_CD17)
        Me.Controls.Add(Me.txt_CD16)
        Me.Controls.Add(Me.txt_CD02)
        Me.Controls.Add(Me.txt_CD15)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.txt_CD01)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_CD00)
        Me.Controls.Add(Me.txt_CD04)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_CD14)
        Me.Controls.Add(Me.lbl_名称)
        Me.Controls.Add(Me.lbl_行00)
        Me.Controls.Add(Me.txt_CD13)
        Me.Controls.Add(Me.lbl_行01)
        Me.Controls.Add(Me.VScrollBar)
        Me.Controls.Add(Me.lbl_行02)
        Me.Controls.Add(Me.txt_CD12)
        Me.Controls.Add(Me.lbl_行03)
        Me.Controls.Add(Me.lbl_行04)
        Me.Controls.Add(Me.txt_CD11)
        Me.Controls.Add(Me.lbl_行05)
        Me.Controls.Add(Me.lbl_行06)
        Me.Controls.Add(Me.txt_CD10)
        Me.Controls.Add(Me.lbl_行07)
        Me.Controls.Add(Me.lbl_行08)
        Me.Controls.Add(Me.txt_CD09)
        Me.Controls.Add(Me.lbl_行09)
        Me.Controls.Add(Me.lbl_行19)
        Me.Controls.Add(Me.lbl_行18)
        Me.Controls.Add(Me.lbl_行10)
        Me.Controls.Add(Me.lbl_行17)
        Me.Controls.Add(Me.txt_CD08)
        Me.Controls.Add(Me.lbl_行16)
        Me.Controls.Add(Me.lbl_行11)
        Me.Controls.Add(Me.lbl_行15)
        Me.Controls.Add(Me.lbl_行12)
        Me.Controls.Add(Me.txt_CD07)
        Me.Controls.Add(Me.txt_CD19)
        Me.Controls.Add(Me.lbl_行13)
        Me.Controls.Add(Me.lbl_行14)
        Me.Controls.Add(Me.txt_CD06)
        Me.Controls.Add(Me.txt_CD05)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = true
        Me.MaximizeBox = false
        Me.Name = "M印刷設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "印刷設定"
        Me.StatusStrip.ResumeLayout(false)
        Me.StatusStrip.PerformLayout
        Me.ToolStrip見出.ResumeLayout(false)
        Me.ToolStrip見出.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
