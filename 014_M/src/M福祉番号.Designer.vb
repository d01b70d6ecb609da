Partial Public Class M福祉番号
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M福祉番号))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txt_CD18 = New System.Windows.Forms.TextBox()
        Me.txt_名称18 = New System.Windows.Forms.TextBox()
        Me.txt_CD17 = New System.Windows.Forms.TextBox()
        Me.txt_名称17 = New System.Windows.Forms.TextBox()
        Me.txt_CD16 = New System.Windows.Forms.TextBox()
        Me.txt_名称16 = New System.Windows.Forms.TextBox()
        Me.txt_CD15 = New System.Windows.Forms.TextBox()
        Me.txt_名称15 = New System.Windows.Forms.TextBox()
        Me.lbl_行19 = New System.Windows.Forms.Label()
        Me.lbl_行18 = New System.Windows.Forms.Label()
        Me.lbl_行17 = New System.Windows.Forms.Label()
        Me.lbl_行16 = New System.Windows.Forms.Label()
        Me.lbl_行15 = New System.Windows.Forms.Label()
        Me.txt_CD19 = New System.Windows.Forms.TextBox()
        Me.txt_名称19 = New System.Windows.Forms.TextBox()
        Me.VScrollBar = New System.Windows.Forms.VScrollBar()
        Me.txt_CD03 = New System.Windows.Forms.TextBox()
        Me.txt_名称03 = New System.Windows.Forms.TextBox()
        Me.txt_CD02 = New System.Windows.Forms.TextBox()
        Me.txt_名称02 = New System.Windows.Forms.TextBox()
        Me.txt_CD01 = New System.Windows.Forms.TextBox()
        Me.txt_名称01 = New System.Windows.Forms.TextBox()
        Me.txt_CD00 = New System.Windows.Forms.TextBox()
        Me.txt_名称00 = New System.Windows.Forms.TextBox()
        Me.txt_CD14 = New System.Windows.Forms.TextBox()
        Me.txt_名称14 = New System.Windows.Forms.TextBox()
        Me.txt_CD13 = New System.Windows.Forms.TextBox()
        Me.txt_名称13 = New System.Windows.Forms.TextBox()
        Me.txt_CD12 = New System.Windows.Forms.TextBox()
        Me.txt_名称12 = New System.Windows.Forms.TextBox()
        Me.txt_CD11 = New System.Windows.Forms.TextBox()
        Me.txt_名称11 = New System.Windows.Forms.TextBox()
        Me.txt_CD10 = New System.Windows.Forms.TextBox()
        Me.txt_名称10 = New System.Windows.Forms.TextBox()
        Me.txt_CD09 = New System.Windows.Forms.TextBox()
        Me.txt_名称09 = New System.Windows.Forms.TextBox()
        Me.txt_CD08 = New System.Windows.Forms.TextBox()
        Me.txt_名称08 = New System.Windows.Forms.TextBox()
        Me.txt_CD07 = New System.Windows.Forms.TextBox()
        Me.txt_名称07 = New System.Windows.Forms.TextBox()
        Me.txt_CD06 = New System.Windows.Forms.TextBox()
        Me.txt_名称06 = New System.Windows.Forms.TextBox()
        Me.txt_CD05 = New System.Windows.Forms.TextBox()
        Me.txt_名称05 = New System.Windows.Forms.TextBox()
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
        Me.txt_名称04 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_行挿入 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_行削除 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.txt_CD29 = New System.Windows.Forms.TextBox()
        Me.txt_名称29 = New System.Windows.Forms.TextBox()
        Me.txt_CD28 = New System.Windows.Forms.TextBox()
        Me.txt_名称28 = New System.Windows.Forms.TextBox()
        Me.txt_CD27 = New System.Windows.Forms.TextBox()
        Me.txt_名称27 = New System.Windows.Forms.TextBox()
        Me.txt_CD26 = New System.Windows.Forms.TextBox()
        Me.lbl_行20 = New System.Windows.Forms.Label()
        Me.txt_名称26 = New System.Windows.Forms.TextBox()
        Me.lbl_行21 = New System.Windows.Forms.Label()
        Me.txt_CD25 = New System.Windows.Forms.TextBox()
        Me.lbl_行22 = New System.Windows.Forms.Label()
        Me.txt_名称25 = New System.Windows.Forms.TextBox()
        Me.lbl_行23 = New System.Windows.Forms.Label()
        Me.txt_CD24 = New System.Windows.Forms.TextBox()
        Me.lbl_行24 = New System.Windows.Forms.Label()
        Me.txt_名称24 = New System.Windows.Forms.TextBox()
        Me.lbl_行25 = New System.Windows.Forms.Label()
        Me.txt_CD23 = New System.Windows.Forms.TextBox()
        Me.lbl_行26 = New System.Windows.Forms.Label()
        Me.txt_名称23 = New System.Windows.Forms.TextBox()
        Me.lbl_行27 = New System.Windows.Forms.Label()
        Me.txt_CD22 = New System.Windows.Forms.TextBox()
        Me.lbl_行28 = New System.Windows.Forms.Label()
        Me.txt_名称22 = New System.Windows.Forms.TextBox()
        Me.lbl_行29 = New System.Windows.Forms.Label()
        Me.txt_CD21 = New System.Windows.Forms.TextBox()
        Me.txt_名称20 = New System.Windows.Forms.TextBox()
        Me.txt_名称21 = New System.Windows.Forms.TextBox()
        Me.txt_CD20 = New System.Windows.Forms.TextBox()
        Me.txt_CD39 = New System.Windows.Forms.TextBox()
        Me.txt_名称39 = New System.Windows.Forms.TextBox()
        Me.txt_CD38 = New System.Windows.Forms.TextBox()
        Me.txt_名称38 = New System.Windows.Forms.TextBox()
        Me.txt_CD37 = New System.Windows.Forms.TextBox()
        Me.txt_名称37 = New System.Windows.Forms.TextBox()
        Me.txt_CD36 = New System.Windows.Forms.TextBox()
        Me.lbl_行30 = New System.Windows.Forms.Label()
        Me.txt_名称36 = New System.Windows.Forms.TextBox()
        Me.lbl_行31 = New System.Windows.Forms.Label()
        Me.txt_CD35 = New System.Windows.Forms.TextBox()
        Me.lbl_行32 = New System.Windows.Forms.Label()
        Me.txt_名称35 = New System.Windows.Forms.TextBox()
        Me.lbl_行33 = New System.Windows.Forms.Label()
        Me.txt_CD34 = New System.Windows.Forms.TextBox()
        Me.lbl_行34 = New System.Windows.Forms.Label()
        Me.txt_名称34 = New System.Windows.Forms.TextBox()
        Me.lbl_行35 = New System.Windows.Forms.Label()
        Me.txt_CD33 = New System.Windows.Forms.TextBox()
        Me.lbl_行36 = New System.Windows.Forms.Label()
        Me.txt_名称33 = New System.Windows.Forms.TextBox()
        Me.lbl_行37 = New System.Windows.Forms.Label()
        Me.txt_CD32 = New System.Windows.Forms.TextBox()
        Me.lbl_行38 = New System.Windows.Forms.Label()
        Me.txt_名称32 = New System.Windows.Forms.TextBox()
        Me.lbl_行39 = New System.Windows.Forms.Label()
        Me.txt_CD31 = New System.Windows.Forms.TextBox()
        Me.txt_名称30 = New System.Windows.Forms.TextBox()
        Me.txt_名称31 = New System.Windows.Forms.TextBox()
        Me.txt_CD30 = New System.Windows.Forms.TextBox()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 619)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1004, 23)
        Me.StatusStrip.TabIndex = 54
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(116, 18)
        Me.StatusBarLabel.Text = "福祉番号　起動中..."
        '
        'txt_CD18
        '
        Me.txt_CD18.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD18.Location = New System.Drawing.Point(76, 543)
        Me.txt_CD18.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD18.MaxLength = 8
        Me.txt_CD18.Name = "txt_CD18"
        Me.txt_CD18.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD18.TabIndex = 36
        Me.txt_CD18.WordWrap = False
        '
        'txt_名称18
        '
        Me.txt_名称18.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称18.Location = New System.Drawing.Point(163, 543)
        Me.txt_名称18.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称18.MaxLength = 0
        Me.txt_名称18.Name = "txt_名称18"
        Me.txt_名称18.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称18.TabIndex = 37
        Me.txt_名称18.WordWrap = False
        '
        'txt_CD17
        '
        Me.txt_CD17.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD17.Location = New System.Drawing.Point(76, 518)
        Me.txt_CD17.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD17.MaxLength = 8
        Me.txt_CD17.Name = "txt_CD17"
        Me.txt_CD17.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD17.TabIndex = 34
        Me.txt_CD17.WordWrap = False
        '
        'txt_名称17
        '
        Me.txt_名称17.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称17.Location = New System.Drawing.Point(163, 518)
        Me.txt_名称17.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称17.MaxLength = 0
        Me.txt_名称17.Name = "txt_名称17"
        Me.txt_名称17.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称17.TabIndex = 35
        Me.txt_名称17.WordWrap = False
        '
        'txt_CD16
        '
        Me.txt_CD16.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD16.Location = New System.Drawing.Point(76, 493)
        Me.txt_CD16.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD16.MaxLength = 8
        Me.txt_CD16.Name = "txt_CD16"
        Me.txt_CD16.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD16.TabIndex = 32
        Me.txt_CD16.WordWrap = False
        '
        'txt_名称16
        '
        Me.txt_名称16.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称16.Location = New System.Drawing.Point(163, 493)
        Me.txt_名称16.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称16.MaxLength = 0
        Me.txt_名称16.Name = "txt_名称16"
        Me.txt_名称16.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称16.TabIndex = 33
        Me.txt_名称16.WordWrap = False
        '
        'txt_CD15
        '
        Me.txt_CD15.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD15.Location = New System.Drawing.Point(76, 468)
        Me.txt_CD15.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD15.MaxLength = 8
        Me.txt_CD15.Name = "txt_CD15"
        Me.txt_CD15.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD15.TabIndex = 30
        Me.txt_CD15.WordWrap = False
        '
        'txt_名称15
        '
        Me.txt_名称15.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称15.Location = New System.Drawing.Point(163, 468)
        Me.txt_名称15.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称15.MaxLength = 0
        Me.txt_名称15.Name = "txt_名称15"
        Me.txt_名称15.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称15.TabIndex = 31
        Me.txt_名称15.WordWrap = False
        '
        'lbl_行19
        '
        Me.lbl_行19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行19.ForeColor = System.Drawing.Color.White
        Me.lbl_行19.Location = New System.Drawing.Point(25, 569)
        Me.lbl_行19.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行19.Name = "lbl_行19"
        Me.lbl_行19.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行19.TabIndex = 163
        Me.lbl_行19.Text = "20"
        Me.lbl_行19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行19.UseCompatibleTextRendering = True
        '
        'lbl_行18
        '
        Me.lbl_行18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行18.ForeColor = System.Drawing.Color.White
        Me.lbl_行18.Location = New System.Drawing.Point(25, 544)
        Me.lbl_行18.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行18.Name = "lbl_行18"
        Me.lbl_行18.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行18.TabIndex = 162
        Me.lbl_行18.Text = "19"
        Me.lbl_行18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行18.UseCompatibleTextRendering = True
        '
        'lbl_行17
        '
        Me.lbl_行17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行17.ForeColor = System.Drawing.Color.White
        Me.lbl_行17.Location = New System.Drawing.Point(25, 519)
        Me.lbl_行17.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行17.Name = "lbl_行17"
        Me.lbl_行17.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行17.TabIndex = 161
        Me.lbl_行17.Text = "18"
        Me.lbl_行17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行17.UseCompatibleTextRendering = True
        '
        'lbl_行16
        '
        Me.lbl_行16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行16.ForeColor = System.Drawing.Color.White
        Me.lbl_行16.Location = New System.Drawing.Point(25, 494)
        Me.lbl_行16.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行16.Name = "lbl_行16"
        Me.lbl_行16.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行16.TabIndex = 160
        Me.lbl_行16.Text = "17"
        Me.lbl_行16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行16.UseCompatibleTextRendering = True
        '
        'lbl_行15
        '
        Me.lbl_行15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行15.ForeColor = System.Drawing.Color.White
        Me.lbl_行15.Location = New System.Drawing.Point(25, 469)
        Me.lbl_行15.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行15.Name = "lbl_行15"
        Me.lbl_行15.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行15.TabIndex = 159
        Me.lbl_行15.Text = "16"
        Me.lbl_行15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行15.UseCompatibleTextRendering = True
        '
        'txt_CD19
        '
        Me.txt_CD19.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD19.Location = New System.Drawing.Point(76, 568)
        Me.txt_CD19.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD19.MaxLength = 8
        Me.txt_CD19.Name = "txt_CD19"
        Me.txt_CD19.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD19.TabIndex = 38
        Me.txt_CD19.WordWrap = False
        '
        'txt_名称19
        '
        Me.txt_名称19.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称19.Location = New System.Drawing.Point(163, 568)
        Me.txt_名称19.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称19.MaxLength = 0
        Me.txt_名称19.Name = "txt_名称19"
        Me.txt_名称19.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称19.TabIndex = 39
        Me.txt_名称19.WordWrap = False
        '
        'VScrollBar
        '
        Me.VScrollBar.LargeChange = 40
        Me.VScrollBar.Location = New System.Drawing.Point(760, 93)
        Me.VScrollBar.Maximum = 479
        Me.VScrollBar.Name = "VScrollBar"
        Me.VScrollBar.Size = New System.Drawing.Size(22, 501)
        Me.VScrollBar.TabIndex = 80
        '
        'txt_CD03
        '
        Me.txt_CD03.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD03.Location = New System.Drawing.Point(76, 166)
        Me.txt_CD03.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD03.MaxLength = 8
        Me.txt_CD03.Name = "txt_CD03"
        Me.txt_CD03.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD03.TabIndex = 6
        Me.txt_CD03.WordWrap = False
        '
        'txt_名称03
        '
        Me.txt_名称03.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称03.Location = New System.Drawing.Point(163, 166)
        Me.txt_名称03.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称03.MaxLength = 0
        Me.txt_名称03.Name = "txt_名称03"
        Me.txt_名称03.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称03.TabIndex = 7
        Me.txt_名称03.WordWrap = False
        '
        'txt_CD02
        '
        Me.txt_CD02.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD02.Location = New System.Drawing.Point(76, 141)
        Me.txt_CD02.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD02.MaxLength = 8
        Me.txt_CD02.Name = "txt_CD02"
        Me.txt_CD02.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD02.TabIndex = 4
        Me.txt_CD02.WordWrap = False
        '
        'txt_名称02
        '
        Me.txt_名称02.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称02.Location = New System.Drawing.Point(163, 141)
        Me.txt_名称02.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称02.MaxLength = 0
        Me.txt_名称02.Name = "txt_名称02"
        Me.txt_名称02.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称02.TabIndex = 5
        Me.txt_名称02.WordWrap = False
        '
        'txt_CD01
        '
        Me.txt_CD01.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD01.Location = New System.Drawing.Point(76, 116)
        Me.txt_CD01.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD01.MaxLength = 8
        Me.txt_CD01.Name = "txt_CD01"
        Me.txt_CD01.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD01.TabIndex = 2
        Me.txt_CD01.WordWrap = False
        '
        'txt_名称01
        '
        Me.txt_名称01.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称01.Location = New System.Drawing.Point(163, 116)
        Me.txt_名称01.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称01.MaxLength = 0
        Me.txt_名称01.Name = "txt_名称01"
        Me.txt_名称01.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称01.TabIndex = 3
        Me.txt_名称01.WordWrap = False
        '
        'txt_CD00
        '
        Me.txt_CD00.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD00.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD00.Location = New System.Drawing.Point(76, 91)
        Me.txt_CD00.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD00.MaxLength = 8
        Me.txt_CD00.Name = "txt_CD00"
        Me.txt_CD00.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD00.TabIndex = 0
        Me.txt_CD00.WordWrap = False
        '
        'txt_名称00
        '
        Me.txt_名称00.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称00.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称00.Location = New System.Drawing.Point(163, 91)
        Me.txt_名称00.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称00.MaxLength = 0
        Me.txt_名称00.Name = "txt_名称00"
        Me.txt_名称00.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称00.TabIndex = 1
        Me.txt_名称00.WordWrap = False
        '
        'txt_CD14
        '
        Me.txt_CD14.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD14.Location = New System.Drawing.Point(76, 443)
        Me.txt_CD14.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD14.MaxLength = 8
        Me.txt_CD14.Name = "txt_CD14"
        Me.txt_CD14.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD14.TabIndex = 28
        Me.txt_CD14.WordWrap = False
        '
        'txt_名称14
        '
        Me.txt_名称14.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称14.Location = New System.Drawing.Point(163, 443)
        Me.txt_名称14.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称14.MaxLength = 0
        Me.txt_名称14.Name = "txt_名称14"
        Me.txt_名称14.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称14.TabIndex = 29
        Me.txt_名称14.WordWrap = False
        '
        'txt_CD13
        '
        Me.txt_CD13.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD13.Location = New System.Drawing.Point(76, 418)
        Me.txt_CD13.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD13.MaxLength = 8
        Me.txt_CD13.Name = "txt_CD13"
        Me.txt_CD13.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD13.TabIndex = 26
        Me.txt_CD13.WordWrap = False
        '
        'txt_名称13
        '
        Me.txt_名称13.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称13.Location = New System.Drawing.Point(163, 418)
        Me.txt_名称13.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称13.MaxLength = 0
        Me.txt_名称13.Name = "txt_名称13"
        Me.txt_名称13.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称13.TabIndex = 27
        Me.txt_名称13.WordWrap = False
        '
        'txt_CD12
        '
        Me.txt_CD12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD12.Location = New System.Drawing.Point(76, 393)
        Me.txt_CD12.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD12.MaxLength = 8
        Me.txt_CD12.Name = "txt_CD12"
        Me.txt_CD12.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD12.TabIndex = 24
        Me.txt_CD12.WordWrap = False
        '
        'txt_名称12
        '
        Me.txt_名称12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称12.Location = New System.Drawing.Point(163, 393)
        Me.txt_名称12.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称12.MaxLength = 0
        Me.txt_名称12.Name = "txt_名称12"
        Me.txt_名称12.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称12.TabIndex = 25
        Me.txt_名称12.WordWrap = False
        '
        'txt_CD11
        '
        Me.txt_CD11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD11.Location = New System.Drawing.Point(76, 368)
        Me.txt_CD11.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD11.MaxLength = 8
        Me.txt_CD11.Name = "txt_CD11"
        Me.txt_CD11.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD11.TabIndex = 22
        Me.txt_CD11.WordWrap = False
        '
        'txt_名称11
        '
        Me.txt_名称11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称11.Location = New System.Drawing.Point(163, 368)
        Me.txt_名称11.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称11.MaxLength = 0
        Me.txt_名称11.Name = "txt_名称11"
        Me.txt_名称11.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称11.TabIndex = 23
        Me.txt_名称11.WordWrap = False
        '
        'txt_CD10
        '
        Me.txt_CD10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD10.Location = New System.Drawing.Point(76, 343)
        Me.txt_CD10.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD10.MaxLength = 8
        Me.txt_CD10.Name = "txt_CD10"
        Me.txt_CD10.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD10.TabIndex = 20
        Me.txt_CD10.WordWrap = False
        '
        'txt_名称10
        '
        Me.txt_名称10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称10.Location = New System.Drawing.Point(163, 343)
        Me.txt_名称10.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称10.MaxLength = 0
        Me.txt_名称10.Name = "txt_名称10"
        Me.txt_名称10.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称10.TabIndex = 21
        Me.txt_名称10.WordWrap = False
        '
        'txt_CD09
        '
        Me.txt_CD09.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD09.Location = New System.Drawing.Point(76, 316)
        Me.txt_CD09.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD09.MaxLength = 8
        Me.txt_CD09.Name = "txt_CD09"
        Me.txt_CD09.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD09.TabIndex = 18
        Me.txt_CD09.WordWrap = False
        '
        'txt_名称09
        '
        Me.txt_名称09.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称09.Location = New System.Drawing.Point(163, 316)
        Me.txt_名称09.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称09.MaxLength = 0
        Me.txt_名称09.Name = "txt_名称09"
        Me.txt_名称09.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称09.TabIndex = 19
        Me.txt_名称09.WordWrap = False
        '
        'txt_CD08
        '
        Me.txt_CD08.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD08.Location = New System.Drawing.Point(76, 291)
        Me.txt_CD08.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD08.MaxLength = 8
        Me.txt_CD08.Name = "txt_CD08"
        Me.txt_CD08.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD08.TabIndex = 16
        Me.txt_CD08.WordWrap = False
        '
        'txt_名称08
        '
        Me.txt_名称08.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称08.Location = New System.Drawing.Point(163, 291)
        Me.txt_名称08.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称08.MaxLength = 0
        Me.txt_名称08.Name = "txt_名称08"
        Me.txt_名称08.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称08.TabIndex = 17
        Me.txt_名称08.WordWrap = False
        '
        'txt_CD07
        '
        Me.txt_CD07.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD07.Location = New System.Drawing.Point(76, 266)
        Me.txt_CD07.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD07.MaxLength = 8
        Me.txt_CD07.Name = "txt_CD07"
        Me.txt_CD07.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD07.TabIndex = 14
        Me.txt_CD07.WordWrap = False
        '
        'txt_名称07
        '
        Me.txt_名称07.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称07.Location = New System.Drawing.Point(163, 266)
        Me.txt_名称07.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称07.MaxLength = 0
        Me.txt_名称07.Name = "txt_名称07"
        Me.txt_名称07.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称07.TabIndex = 15
        Me.txt_名称07.WordWrap = False
        '
        'txt_CD06
        '
        Me.txt_CD06.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD06.Location = New System.Drawing.Point(76, 241)
        Me.txt_CD06.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD06.MaxLength = 8
        Me.txt_CD06.Name = "txt_CD06"
        Me.txt_CD06.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD06.TabIndex = 12
        Me.txt_CD06.WordWrap = False
        '
        'txt_名称06
        '
        Me.txt_名称06.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称06.Location = New System.Drawing.Point(163, 241)
        Me.txt_名称06.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称06.MaxLength = 0
        Me.txt_名称06.Name = "txt_名称06"
        Me.txt_名称06.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称06.TabIndex = 13
        Me.txt_名称06.WordWrap = False
        '
        'txt_CD05
        '
        Me.txt_CD05.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD05.Location = New System.Drawing.Point(76, 216)
        Me.txt_CD05.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD05.MaxLength = 8
        Me.txt_CD05.Name = "txt_CD05"
        Me.txt_CD05.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD05.TabIndex = 10
        Me.txt_CD05.WordWrap = False
        '
        'txt_名称05
        '
        Me.txt_名称05.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称05.Location = New System.Drawing.Point(163, 216)
        Me.txt_名称05.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称05.MaxLength = 0
        Me.txt_名称05.Name = "txt_名称05"
        Me.txt_名称05.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称05.TabIndex = 11
        Me.txt_名称05.WordWrap = False
        '
        'lbl_行14
        '
        Me.lbl_行14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行14.ForeColor = System.Drawing.Color.White
        Me.lbl_行14.Location = New System.Drawing.Point(25, 444)
        Me.lbl_行14.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行14.Name = "lbl_行14"
        Me.lbl_行14.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行14.TabIndex = 221
        Me.lbl_行14.Text = "15"
        Me.lbl_行14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行14.UseCompatibleTextRendering = True
        '
        'lbl_行13
        '
        Me.lbl_行13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行13.ForeColor = System.Drawing.Color.White
        Me.lbl_行13.Location = New System.Drawing.Point(25, 419)
        Me.lbl_行13.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行13.Name = "lbl_行13"
        Me.lbl_行13.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行13.TabIndex = 220
        Me.lbl_行13.Text = "14"
        Me.lbl_行13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行13.UseCompatibleTextRendering = True
        '
        'lbl_行12
        '
        Me.lbl_行12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行12.ForeColor = System.Drawing.Color.White
        Me.lbl_行12.Location = New System.Drawing.Point(25, 394)
        Me.lbl_行12.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行12.Name = "lbl_行12"
        Me.lbl_行12.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行12.TabIndex = 219
        Me.lbl_行12.Text = "13"
        Me.lbl_行12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行12.UseCompatibleTextRendering = True
        '
        'lbl_行11
        '
        Me.lbl_行11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行11.ForeColor = System.Drawing.Color.White
        Me.lbl_行11.Location = New System.Drawing.Point(25, 369)
        Me.lbl_行11.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行11.Name = "lbl_行11"
        Me.lbl_行11.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行11.TabIndex = 218
        Me.lbl_行11.Text = "12"
        Me.lbl_行11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行11.UseCompatibleTextRendering = True
        '
        'lbl_行10
        '
        Me.lbl_行10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行10.ForeColor = System.Drawing.Color.White
        Me.lbl_行10.Location = New System.Drawing.Point(25, 343)
        Me.lbl_行10.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行10.Name = "lbl_行10"
        Me.lbl_行10.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行10.TabIndex = 217
        Me.lbl_行10.Text = "11"
        Me.lbl_行10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行10.UseCompatibleTextRendering = True
        '
        'lbl_行09
        '
        Me.lbl_行09.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行09.ForeColor = System.Drawing.Color.White
        Me.lbl_行09.Location = New System.Drawing.Point(25, 317)
        Me.lbl_行09.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行09.Name = "lbl_行09"
        Me.lbl_行09.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行09.TabIndex = 216
        Me.lbl_行09.Text = "10"
        Me.lbl_行09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行09.UseCompatibleTextRendering = True
        '
        'lbl_行08
        '
        Me.lbl_行08.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行08.ForeColor = System.Drawing.Color.White
        Me.lbl_行08.Location = New System.Drawing.Point(25, 292)
        Me.lbl_行08.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行08.Name = "lbl_行08"
        Me.lbl_行08.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行08.TabIndex = 215
        Me.lbl_行08.Text = "9"
        Me.lbl_行08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行08.UseCompatibleTextRendering = True
        '
        'lbl_行07
        '
        Me.lbl_行07.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行07.ForeColor = System.Drawing.Color.White
        Me.lbl_行07.Location = New System.Drawing.Point(25, 267)
        Me.lbl_行07.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行07.Name = "lbl_行07"
        Me.lbl_行07.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行07.TabIndex = 214
        Me.lbl_行07.Text = "8"
        Me.lbl_行07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行07.UseCompatibleTextRendering = True
        '
        'lbl_行06
        '
        Me.lbl_行06.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行06.ForeColor = System.Drawing.Color.White
        Me.lbl_行06.Location = New System.Drawing.Point(25, 242)
        Me.lbl_行06.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行06.Name = "lbl_行06"
        Me.lbl_行06.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行06.TabIndex = 213
        Me.lbl_行06.Text = "7"
        Me.lbl_行06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行06.UseCompatibleTextRendering = True
        '
        'lbl_行05
        '
        Me.lbl_行05.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行05.ForeColor = System.Drawing.Color.White
        Me.lbl_行05.Location = New System.Drawing.Point(25, 217)
        Me.lbl_行05.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行05.Name = "lbl_行05"
        Me.lbl_行05.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行05.TabIndex = 212
        Me.lbl_行05.Text = "6"
        Me.lbl_行05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行05.UseCompatibleTextRendering = True
        '
        'lbl_行04
        '
        Me.lbl_行04.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行04.ForeColor = System.Drawing.Color.White
        Me.lbl_行04.Location = New System.Drawing.Point(25, 192)
        Me.lbl_行04.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行04.Name = "lbl_行04"
        Me.lbl_行04.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行04.TabIndex = 211
        Me.lbl_行04.Text = "5"
        Me.lbl_行04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行04.UseCompatibleTextRendering = True
        '
        'lbl_行03
        '
        Me.lbl_行03.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行03.ForeColor = System.Drawing.Color.White
        Me.lbl_行03.Location = New System.Drawing.Point(25, 167)
        Me.lbl_行03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行03.Name = "lbl_行03"
        Me.lbl_行03.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行03.TabIndex = 210
        Me.lbl_行03.Text = "4"
        Me.lbl_行03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行03.UseCompatibleTextRendering = True
        '
        'lbl_行02
        '
        Me.lbl_行02.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行02.ForeColor = System.Drawing.Color.White
        Me.lbl_行02.Location = New System.Drawing.Point(25, 142)
        Me.lbl_行02.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行02.Name = "lbl_行02"
        Me.lbl_行02.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行02.TabIndex = 209
        Me.lbl_行02.Text = "3"
        Me.lbl_行02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行02.UseCompatibleTextRendering = True
        '
        'lbl_行01
        '
        Me.lbl_行01.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行01.ForeColor = System.Drawing.Color.White
        Me.lbl_行01.Location = New System.Drawing.Point(25, 117)
        Me.lbl_行01.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行01.Name = "lbl_行01"
        Me.lbl_行01.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行01.TabIndex = 208
        Me.lbl_行01.Text = "2"
        Me.lbl_行01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行01.UseCompatibleTextRendering = True
        '
        'lbl_行00
        '
        Me.lbl_行00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行00.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行00.ForeColor = System.Drawing.Color.White
        Me.lbl_行00.Location = New System.Drawing.Point(25, 91)
        Me.lbl_行00.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行00.Name = "lbl_行00"
        Me.lbl_行00.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行00.TabIndex = 207
        Me.lbl_行00.Text = "1"
        Me.lbl_行00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行00.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(25, 62)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 28)
        Me.Label4.TabIndex = 206
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'lbl_名称
        '
        Me.lbl_名称.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_名称.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称.ForeColor = System.Drawing.Color.White
        Me.lbl_名称.Location = New System.Drawing.Point(164, 62)
        Me.lbl_名称.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_名称.Name = "lbl_名称"
        Me.lbl_名称.Size = New System.Drawing.Size(206, 28)
        Me.lbl_名称.TabIndex = 205
        Me.lbl_名称.Text = "発行機関／市町村名"
        Me.lbl_名称.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_名称.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(76, 62)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 28)
        Me.Label2.TabIndex = 204
        Me.Label2.Text = "番号"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'txt_CD04
        '
        Me.txt_CD04.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD04.Location = New System.Drawing.Point(76, 191)
        Me.txt_CD04.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD04.MaxLength = 8
        Me.txt_CD04.Name = "txt_CD04"
        Me.txt_CD04.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD04.TabIndex = 8
        Me.txt_CD04.WordWrap = False
        '
        'txt_名称04
        '
        Me.txt_名称04.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称04.Location = New System.Drawing.Point(163, 191)
        Me.txt_名称04.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称04.MaxLength = 0
        Me.txt_名称04.Name = "txt_名称04"
        Me.txt_名称04.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称04.TabIndex = 9
        Me.txt_名称04.WordWrap = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(413, 62)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 28)
        Me.Label6.TabIndex = 235
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(464, 62)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 28)
        Me.Label7.TabIndex = 233
        Me.Label7.Text = "番号"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(552, 62)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(206, 28)
        Me.Label8.TabIndex = 234
        Me.Label8.Text = "発行機関／市町村名"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.ToolStripSeparator4, Me.Btn_行挿入, Me.ToolStripSeparator3, Me.Btn_行削除, Me.ToolStripSeparator5})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 81
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(158, 37)
        Me.ToolStripLabel1.Text = "福 祉 番 号"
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
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'Btn_F12
        '
        Me.Btn_F12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_F12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_F12.ForeColor = System.Drawing.Color.White
        Me.Btn_F12.Image = CType(resources.GetObject("Btn_F12.Image"), System.Drawing.Image)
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
        Me.ToolStripLabel2.AutoSize = False
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(100, 37)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 40)
        '
        'Btn_行挿入
        '
        Me.Btn_行挿入.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_行挿入.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!)
        Me.Btn_行挿入.ForeColor = System.Drawing.Color.White
        Me.Btn_行挿入.Image = CType(resources.GetObject("Btn_行挿入.Image"), System.Drawing.Image)
        Me.Btn_行挿入.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_行挿入.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_行挿入.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_行挿入.Name = "Btn_行挿入"
        Me.Btn_行挿入.Size = New System.Drawing.Size(87, 37)
        Me.Btn_行挿入.Text = "行挿入"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 40)
        '
        'Btn_行削除
        '
        Me.Btn_行削除.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_行削除.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!)
        Me.Btn_行削除.ForeColor = System.Drawing.Color.White
        Me.Btn_行削除.Image = CType(resources.GetObject("Btn_行削除.Image"), System.Drawing.Image)
        Me.Btn_行削除.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_行削除.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_行削除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_行削除.Name = "Btn_行削除"
        Me.Btn_行削除.Size = New System.Drawing.Size(87, 37)
        Me.Btn_行削除.Text = "行削除"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 40)
        '
        'txt_CD29
        '
        Me.txt_CD29.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD29.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD29.Location = New System.Drawing.Point(464, 316)
        Me.txt_CD29.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD29.MaxLength = 8
        Me.txt_CD29.Name = "txt_CD29"
        Me.txt_CD29.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD29.TabIndex = 58
        Me.txt_CD29.WordWrap = False
        '
        'txt_名称29
        '
        Me.txt_名称29.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称29.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称29.Location = New System.Drawing.Point(551, 316)
        Me.txt_名称29.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称29.MaxLength = 0
        Me.txt_名称29.Name = "txt_名称29"
        Me.txt_名称29.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称29.TabIndex = 59
        Me.txt_名称29.WordWrap = False
        '
        'txt_CD28
        '
        Me.txt_CD28.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD28.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD28.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD28.Location = New System.Drawing.Point(464, 291)
        Me.txt_CD28.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD28.MaxLength = 8
        Me.txt_CD28.Name = "txt_CD28"
        Me.txt_CD28.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD28.TabIndex = 56
        Me.txt_CD28.WordWrap = False
        '
        'txt_名称28
        '
        Me.txt_名称28.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称28.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称28.Location = New System.Drawing.Point(551, 291)
        Me.txt_名称28.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称28.MaxLength = 0
        Me.txt_名称28.Name = "txt_名称28"
        Me.txt_名称28.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称28.TabIndex = 57
        Me.txt_名称28.WordWrap = False
        '
        'txt_CD27
        '
        Me.txt_CD27.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD27.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD27.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD27.Location = New System.Drawing.Point(464, 266)
        Me.txt_CD27.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD27.MaxLength = 8
        Me.txt_CD27.Name = "txt_CD27"
        Me.txt_CD27.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD27.TabIndex = 54
        Me.txt_CD27.WordWrap = False
        '
        'txt_名称27
        '
        Me.txt_名称27.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称27.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称27.Location = New System.Drawing.Point(551, 266)
        Me.txt_名称27.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称27.MaxLength = 0
        Me.txt_名称27.Name = "txt_名称27"
        Me.txt_名称27.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称27.TabIndex = 55
        Me.txt_名称27.WordWrap = False
        '
        'txt_CD26
        '
        Me.txt_CD26.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD26.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD26.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD26.Location = New System.Drawing.Point(464, 241)
        Me.txt_CD26.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD26.MaxLength = 8
        Me.txt_CD26.Name = "txt_CD26"
        Me.txt_CD26.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD26.TabIndex = 52
        Me.txt_CD26.WordWrap = False
        '
        'lbl_行20
        '
        Me.lbl_行20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行20.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行20.ForeColor = System.Drawing.Color.White
        Me.lbl_行20.Location = New System.Drawing.Point(413, 91)
        Me.lbl_行20.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行20.Name = "lbl_行20"
        Me.lbl_行20.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行20.TabIndex = 300
        Me.lbl_行20.Text = "21"
        Me.lbl_行20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行20.UseCompatibleTextRendering = True
        '
        'txt_名称26
        '
        Me.txt_名称26.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称26.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称26.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称26.Location = New System.Drawing.Point(551, 241)
        Me.txt_名称26.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称26.MaxLength = 0
        Me.txt_名称26.Name = "txt_名称26"
        Me.txt_名称26.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称26.TabIndex = 53
        Me.txt_名称26.WordWrap = False
        '
        'lbl_行21
        '
        Me.lbl_行21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行21.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行21.ForeColor = System.Drawing.Color.White
        Me.lbl_行21.Location = New System.Drawing.Point(413, 117)
        Me.lbl_行21.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行21.Name = "lbl_行21"
        Me.lbl_行21.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行21.TabIndex = 301
        Me.lbl_行21.Text = "22"
        Me.lbl_行21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行21.UseCompatibleTextRendering = True
        '
        'txt_CD25
        '
        Me.txt_CD25.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD25.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD25.Location = New System.Drawing.Point(464, 216)
        Me.txt_CD25.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD25.MaxLength = 8
        Me.txt_CD25.Name = "txt_CD25"
        Me.txt_CD25.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD25.TabIndex = 50
        Me.txt_CD25.WordWrap = False
        '
        'lbl_行22
        '
        Me.lbl_行22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行22.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行22.ForeColor = System.Drawing.Color.White
        Me.lbl_行22.Location = New System.Drawing.Point(413, 142)
        Me.lbl_行22.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行22.Name = "lbl_行22"
        Me.lbl_行22.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行22.TabIndex = 302
        Me.lbl_行22.Text = "23"
        Me.lbl_行22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行22.UseCompatibleTextRendering = True
        '
        'txt_名称25
        '
        Me.txt_名称25.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称25.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称25.Location = New System.Drawing.Point(551, 216)
        Me.txt_名称25.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称25.MaxLength = 0
        Me.txt_名称25.Name = "txt_名称25"
        Me.txt_名称25.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称25.TabIndex = 51
        Me.txt_名称25.WordWrap = False
        '
        'lbl_行23
        '
        Me.lbl_行23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行23.ForeColor = System.Drawing.Color.White
        Me.lbl_行23.Location = New System.Drawing.Point(413, 167)
        Me.lbl_行23.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行23.Name = "lbl_行23"
        Me.lbl_行23.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行23.TabIndex = 303
        Me.lbl_行23.Text = "24"
        Me.lbl_行23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行23.UseCompatibleTextRendering = True
        '
        'txt_CD24
        '
        Me.txt_CD24.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD24.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD24.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD24.Location = New System.Drawing.Point(464, 191)
        Me.txt_CD24.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD24.MaxLength = 8
        Me.txt_CD24.Name = "txt_CD24"
        Me.txt_CD24.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD24.TabIndex = 48
        Me.txt_CD24.WordWrap = False
        '
        'lbl_行24
        '
        Me.lbl_行24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行24.ForeColor = System.Drawing.Color.White
        Me.lbl_行24.Location = New System.Drawing.Point(413, 192)
        Me.lbl_行24.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行24.Name = "lbl_行24"
        Me.lbl_行24.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行24.TabIndex = 304
        Me.lbl_行24.Text = "25"
        Me.lbl_行24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行24.UseCompatibleTextRendering = True
        '
        'txt_名称24
        '
        Me.txt_名称24.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称24.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称24.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称24.Location = New System.Drawing.Point(551, 191)
        Me.txt_名称24.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称24.MaxLength = 0
        Me.txt_名称24.Name = "txt_名称24"
        Me.txt_名称24.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称24.TabIndex = 49
        Me.txt_名称24.WordWrap = False
        '
        'lbl_行25
        '
        Me.lbl_行25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行25.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行25.ForeColor = System.Drawing.Color.White
        Me.lbl_行25.Location = New System.Drawing.Point(413, 217)
        Me.lbl_行25.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行25.Name = "lbl_行25"
        Me.lbl_行25.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行25.TabIndex = 305
        Me.lbl_行25.Text = "26"
        Me.lbl_行25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行25.UseCompatibleTextRendering = True
        '
        'txt_CD23
        '
        Me.txt_CD23.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD23.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD23.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD23.Location = New System.Drawing.Point(464, 166)
        Me.txt_CD23.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD23.MaxLength = 8
        Me.txt_CD23.Name = "txt_CD23"
        Me.txt_CD23.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD23.TabIndex = 46
        Me.txt_CD23.WordWrap = False
        '
        'lbl_行26
        '
        Me.lbl_行26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行26.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行26.ForeColor = System.Drawing.Color.White
        Me.lbl_行26.Location = New System.Drawing.Point(413, 242)
        Me.lbl_行26.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行26.Name = "lbl_行26"
        Me.lbl_行26.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行26.TabIndex = 306
        Me.lbl_行26.Text = "27"
        Me.lbl_行26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行26.UseCompatibleTextRendering = True
        '
        'txt_名称23
        '
        Me.txt_名称23.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称23.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称23.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称23.Location = New System.Drawing.Point(551, 166)
        Me.txt_名称23.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称23.MaxLength = 0
        Me.txt_名称23.Name = "txt_名称23"
        Me.txt_名称23.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称23.TabIndex = 47
        Me.txt_名称23.WordWrap = False
        '
        'lbl_行27
        '
        Me.lbl_行27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行27.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行27.ForeColor = System.Drawing.Color.White
        Me.lbl_行27.Location = New System.Drawing.Point(413, 267)
        Me.lbl_行27.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行27.Name = "lbl_行27"
        Me.lbl_行27.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行27.TabIndex = 307
        Me.lbl_行27.Text = "28"
        Me.lbl_行27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行27.UseCompatibleTextRendering = True
        '
        'txt_CD22
        '
        Me.txt_CD22.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD22.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD22.Location = New System.Drawing.Point(464, 141)
        Me.txt_CD22.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD22.MaxLength = 8
        Me.txt_CD22.Name = "txt_CD22"
        Me.txt_CD22.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD22.TabIndex = 44
        Me.txt_CD22.WordWrap = False
        '
        'lbl_行28
        '
        Me.lbl_行28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行28.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行28.ForeColor = System.Drawing.Color.White
        Me.lbl_行28.Location = New System.Drawing.Point(413, 292)
        Me.lbl_行28.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行28.Name = "lbl_行28"
        Me.lbl_行28.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行28.TabIndex = 308
        Me.lbl_行28.Text = "29"
        Me.lbl_行28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行28.UseCompatibleTextRendering = True
        '
        'txt_名称22
        '
        Me.txt_名称22.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称22.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称22.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称22.Location = New System.Drawing.Point(551, 141)
        Me.txt_名称22.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称22.MaxLength = 0
        Me.txt_名称22.Name = "txt_名称22"
        Me.txt_名称22.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称22.TabIndex = 45
        Me.txt_名称22.WordWrap = False
        '
        'lbl_行29
        '
        Me.lbl_行29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行29.ForeColor = System.Drawing.Color.White
        Me.lbl_行29.Location = New System.Drawing.Point(413, 317)
        Me.lbl_行29.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行29.Name = "lbl_行29"
        Me.lbl_行29.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行29.TabIndex = 309
        Me.lbl_行29.Text = "30"
        Me.lbl_行29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行29.UseCompatibleTextRendering = True
        '
        'txt_CD21
        '
        Me.txt_CD21.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD21.Location = New System.Drawing.Point(464, 116)
        Me.txt_CD21.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD21.MaxLength = 8
        Me.txt_CD21.Name = "txt_CD21"
        Me.txt_CD21.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD21.TabIndex = 42
        Me.txt_CD21.WordWrap = False
        '
        'txt_名称20
        '
        Me.txt_名称20.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称20.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称20.Location = New System.Drawing.Point(551, 91)
        Me.txt_名称20.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称20.MaxLength = 0
        Me.txt_名称20.Name = "txt_名称20"
        Me.txt_名称20.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称20.TabIndex = 41
        Me.txt_名称20.WordWrap = False
        '
        'txt_名称21
        '
        Me.txt_名称21.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称21.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称21.Location = New System.Drawing.Point(551, 116)
        Me.txt_名称21.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称21.MaxLength = 0
        Me.txt_名称21.Name = "txt_名称21"
        Me.txt_名称21.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称21.TabIndex = 43
        Me.txt_名称21.WordWrap = False
        '
        'txt_CD20
        '
        Me.txt_CD20.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD20.Location = New System.Drawing.Point(464, 91)
        Me.txt_CD20.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD20.MaxLength = 8
        Me.txt_CD20.Name = "txt_CD20"
        Me.txt_CD20.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD20.TabIndex = 40
        Me.txt_CD20.WordWrap = False
        '
        'txt_CD39
        '
        Me.txt_CD39.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD39.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD39.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD39.Location = New System.Drawing.Point(464, 568)
        Me.txt_CD39.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD39.MaxLength = 8
        Me.txt_CD39.Name = "txt_CD39"
        Me.txt_CD39.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD39.TabIndex = 78
        Me.txt_CD39.WordWrap = False
        '
        'txt_名称39
        '
        Me.txt_名称39.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称39.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称39.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称39.Location = New System.Drawing.Point(551, 568)
        Me.txt_名称39.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称39.MaxLength = 0
        Me.txt_名称39.Name = "txt_名称39"
        Me.txt_名称39.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称39.TabIndex = 79
        Me.txt_名称39.WordWrap = False
        '
        'txt_CD38
        '
        Me.txt_CD38.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD38.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD38.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD38.Location = New System.Drawing.Point(464, 543)
        Me.txt_CD38.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD38.MaxLength = 8
        Me.txt_CD38.Name = "txt_CD38"
        Me.txt_CD38.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD38.TabIndex = 76
        Me.txt_CD38.WordWrap = False
        '
        'txt_名称38
        '
        Me.txt_名称38.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称38.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称38.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称38.Location = New System.Drawing.Point(551, 543)
        Me.txt_名称38.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称38.MaxLength = 0
        Me.txt_名称38.Name = "txt_名称38"
        Me.txt_名称38.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称38.TabIndex = 77
        Me.txt_名称38.WordWrap = False
        '
        'txt_CD37
        '
        Me.txt_CD37.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD37.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD37.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD37.Location = New System.Drawing.Point(464, 518)
        Me.txt_CD37.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD37.MaxLength = 8
        Me.txt_CD37.Name = "txt_CD37"
        Me.txt_CD37.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD37.TabIndex = 74
        Me.txt_CD37.WordWrap = False
        '
        'txt_名称37
        '
        Me.txt_名称37.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称37.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称37.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称37.Location = New System.Drawing.Point(551, 518)
        Me.txt_名称37.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称37.MaxLength = 0
        Me.txt_名称37.Name = "txt_名称37"
        Me.txt_名称37.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称37.TabIndex = 75
        Me.txt_名称37.WordWrap = False
        '
        'txt_CD36
        '
        Me.txt_CD36.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD36.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD36.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD36.Location = New System.Drawing.Point(464, 493)
        Me.txt_CD36.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD36.MaxLength = 8
        Me.txt_CD36.Name = "txt_CD36"
        Me.txt_CD36.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD36.TabIndex = 72
        Me.txt_CD36.WordWrap = False
        '
        'lbl_行30
        '
        Me.lbl_行30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行30.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行30.ForeColor = System.Drawing.Color.White
        Me.lbl_行30.Location = New System.Drawing.Point(413, 343)
        Me.lbl_行30.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行30.Name = "lbl_行30"
        Me.lbl_行30.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行30.TabIndex = 330
        Me.lbl_行30.Text = "31"
        Me.lbl_行30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行30.UseCompatibleTextRendering = True
        '
        'txt_名称36
        '
        Me.txt_名称36.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称36.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称36.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称36.Location = New System.Drawing.Point(551, 493)
        Me.txt_名称36.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称36.MaxLength = 0
        Me.txt_名称36.Name = "txt_名称36"
        Me.txt_名称36.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称36.TabIndex = 73
        Me.txt_名称36.WordWrap = False
        '
        'lbl_行31
        '
        Me.lbl_行31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行31.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行31.ForeColor = System.Drawing.Color.White
        Me.lbl_行31.Location = New System.Drawing.Point(413, 369)
        Me.lbl_行31.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行31.Name = "lbl_行31"
        Me.lbl_行31.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行31.TabIndex = 331
        Me.lbl_行31.Text = "32"
        Me.lbl_行31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行31.UseCompatibleTextRendering = True
        '
        'txt_CD35
        '
        Me.txt_CD35.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD35.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD35.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD35.Location = New System.Drawing.Point(464, 468)
        Me.txt_CD35.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD35.MaxLength = 8
        Me.txt_CD35.Name = "txt_CD35"
        Me.txt_CD35.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD35.TabIndex = 70
        Me.txt_CD35.WordWrap = False
        '
        'lbl_行32
        '
        Me.lbl_行32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行32.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行32.ForeColor = System.Drawing.Color.White
        Me.lbl_行32.Location = New System.Drawing.Point(413, 394)
        Me.lbl_行32.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行32.Name = "lbl_行32"
        Me.lbl_行32.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行32.TabIndex = 332
        Me.lbl_行32.Text = "33"
        Me.lbl_行32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行32.UseCompatibleTextRendering = True
        '
        'txt_名称35
        '
        Me.txt_名称35.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称35.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称35.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称35.Location = New System.Drawing.Point(551, 468)
        Me.txt_名称35.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称35.MaxLength = 0
        Me.txt_名称35.Name = "txt_名称35"
        Me.txt_名称35.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称35.TabIndex = 71
        Me.txt_名称35.WordWrap = False
        '
        'lbl_行33
        '
        Me.lbl_行33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行33.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行33.ForeColor = System.Drawing.Color.White
        Me.lbl_行33.Location = New System.Drawing.Point(413, 419)
        Me.lbl_行33.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行33.Name = "lbl_行33"
        Me.lbl_行33.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行33.TabIndex = 333
        Me.lbl_行33.Text = "34"
        Me.lbl_行33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行33.UseCompatibleTextRendering = True
        '
        'txt_CD34
        '
        Me.txt_CD34.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD34.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD34.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD34.Location = New System.Drawing.Point(464, 443)
        Me.txt_CD34.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD34.MaxLength = 8
        Me.txt_CD34.Name = "txt_CD34"
        Me.txt_CD34.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD34.TabIndex = 68
        Me.txt_CD34.WordWrap = False
        '
        'lbl_行34
        '
        Me.lbl_行34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行34.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行34.ForeColor = System.Drawing.Color.White
        Me.lbl_行34.Location = New System.Drawing.Point(413, 444)
        Me.lbl_行34.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行34.Name = "lbl_行34"
        Me.lbl_行34.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行34.TabIndex = 334
        Me.lbl_行34.Text = "35"
        Me.lbl_行34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行34.UseCompatibleTextRendering = True
        '
        'txt_名称34
        '
        Me.txt_名称34.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称34.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称34.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称34.Location = New System.Drawing.Point(551, 443)
        Me.txt_名称34.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称34.MaxLength = 0
        Me.txt_名称34.Name = "txt_名称34"
        Me.txt_名称34.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称34.TabIndex = 69
        Me.txt_名称34.WordWrap = False
        '
        'lbl_行35
        '
        Me.lbl_行35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行35.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行35.ForeColor = System.Drawing.Color.White
        Me.lbl_行35.Location = New System.Drawing.Point(413, 469)
        Me.lbl_行35.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行35.Name = "lbl_行35"
        Me.lbl_行35.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行35.TabIndex = 335
        Me.lbl_行35.Text = "36"
        Me.lbl_行35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行35.UseCompatibleTextRendering = True
        '
        'txt_CD33
        '
        Me.txt_CD33.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD33.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD33.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD33.Location = New System.Drawing.Point(464, 418)
        Me.txt_CD33.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD33.MaxLength = 8
        Me.txt_CD33.Name = "txt_CD33"
        Me.txt_CD33.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD33.TabIndex = 66
        Me.txt_CD33.WordWrap = False
        '
        'lbl_行36
        '
        Me.lbl_行36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行36.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行36.ForeColor = System.Drawing.Color.White
        Me.lbl_行36.Location = New System.Drawing.Point(413, 494)
        Me.lbl_行36.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行36.Name = "lbl_行36"
        Me.lbl_行36.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行36.TabIndex = 336
        Me.lbl_行36.Text = "37"
        Me.lbl_行36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行36.UseCompatibleTextRendering = True
        '
        'txt_名称33
        '
        Me.txt_名称33.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称33.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称33.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称33.Location = New System.Drawing.Point(551, 418)
        Me.txt_名称33.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称33.MaxLength = 0
        Me.txt_名称33.Name = "txt_名称33"
        Me.txt_名称33.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称33.TabIndex = 67
        Me.txt_名称33.WordWrap = False
        '
        'lbl_行37
        '
        Me.lbl_行37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行37.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行37.ForeColor = System.Drawing.Color.White
        Me.lbl_行37.Location = New System.Drawing.Point(413, 519)
        Me.lbl_行37.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行37.Name = "lbl_行37"
        Me.lbl_行37.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行37.TabIndex = 337
        Me.lbl_行37.Text = "38"
        Me.lbl_行37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行37.UseCompatibleTextRendering = True
        '
        'txt_CD32
        '
        Me.txt_CD32.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD32.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD32.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD32.Location = New System.Drawing.Point(464, 393)
        Me.txt_CD32.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD32.MaxLength = 8
        Me.txt_CD32.Name = "txt_CD32"
        Me.txt_CD32.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD32.TabIndex = 64
        Me.txt_CD32.WordWrap = False
        '
        'lbl_行38
        '
        Me.lbl_行38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行38.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行38.ForeColor = System.Drawing.Color.White
        Me.lbl_行38.Location = New System.Drawing.Point(413, 544)
        Me.lbl_行38.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行38.Name = "lbl_行38"
        Me.lbl_行38.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行38.TabIndex = 338
        Me.lbl_行38.Text = "39"
        Me.lbl_行38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行38.UseCompatibleTextRendering = True
        '
        'txt_名称32
        '
        Me.txt_名称32.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称32.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称32.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称32.Location = New System.Drawing.Point(551, 393)
        Me.txt_名称32.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称32.MaxLength = 0
        Me.txt_名称32.Name = "txt_名称32"
        Me.txt_名称32.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称32.TabIndex = 65
        Me.txt_名称32.WordWrap = False
        '
        'lbl_行39
        '
        Me.lbl_行39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行39.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行39.ForeColor = System.Drawing.Color.White
        Me.lbl_行39.Location = New System.Drawing.Point(413, 569)
        Me.lbl_行39.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行39.Name = "lbl_行39"
        Me.lbl_行39.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行39.TabIndex = 339
        Me.lbl_行39.Text = "40"
        Me.lbl_行39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行39.UseCompatibleTextRendering = True
        '
        'txt_CD31
        '
        Me.txt_CD31.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD31.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD31.Location = New System.Drawing.Point(464, 368)
        Me.txt_CD31.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD31.MaxLength = 8
        Me.txt_CD31.Name = "txt_CD31"
        Me.txt_CD31.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD31.TabIndex = 62
        Me.txt_CD31.WordWrap = False
        '
        'txt_名称30
        '
        Me.txt_名称30.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称30.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称30.Location = New System.Drawing.Point(551, 343)
        Me.txt_名称30.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称30.MaxLength = 0
        Me.txt_名称30.Name = "txt_名称30"
        Me.txt_名称30.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称30.TabIndex = 61
        Me.txt_名称30.WordWrap = False
        '
        'txt_名称31
        '
        Me.txt_名称31.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称31.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称31.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称31.Location = New System.Drawing.Point(551, 368)
        Me.txt_名称31.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称31.MaxLength = 0
        Me.txt_名称31.Name = "txt_名称31"
        Me.txt_名称31.Size = New System.Drawing.Size(207, 26)
        Me.txt_名称31.TabIndex = 63
        Me.txt_名称31.WordWrap = False
        '
        'txt_CD30
        '
        Me.txt_CD30.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD30.Location = New System.Drawing.Point(464, 343)
        Me.txt_CD30.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD30.MaxLength = 8
        Me.txt_CD30.Name = "txt_CD30"
        Me.txt_CD30.Size = New System.Drawing.Size(88, 26)
        Me.txt_CD30.TabIndex = 60
        Me.txt_CD30.WordWrap = False
        '
        'M福祉番号
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 642)
        Me.Controls.Add(Me.txt_CD39)
        Me.Controls.Add(Me.txt_名称39)
        Me.Controls.Add(Me.txt_CD38)
        Me.Controls.Add(Me.txt_名称38)
        Me.Controls.Add(Me.txt_CD37)
        Me.Controls.Add(Me.txt_名称37)
        Me.Controls.Add(Me.txt_CD36)
        Me.Controls.Add(Me.lbl_行30)
        Me.Controls.Add(Me.txt_名称36)
        Me.Controls.Add(Me.lbl_行31)
        Me.Controls.Add(Me.txt_CD35)
        Me.Controls.Add(Me.lbl_行32)
        Me.Controls.Add(Me.txt_名称35)
        Me.Controls.Add(Me.lbl_行33)
        Me.Controls.Add(Me.txt_CD34)
        Me.Controls.Add(Me.lbl_行34)
        Me.Controls.Add(Me.txt_名称34)
        Me.Controls.Add(Me.lbl_行35)
        Me.Controls.Add(Me.txt_CD33)
        Me.Controls.Add(Me.lbl_行36)
        Me.Controls.Add(Me.txt_名称33)
        Me.Controls.Add(Me.lbl_行37)
        Me.Controls.Add(Me.txt_CD32)
        Me.Controls.Add(Me.lbl_行38)
        Me.Controls.Add(Me.txt_名称32)
        Me.Controls.Add(Me.lbl_行39)
        Me.Controls.Add(Me.txt_CD31)
        Me.Controls.Add(Me.txt_名称30)
        Me.Controls.Add(Me.txt_名称31)
        Me.Controls.Add(Me.txt_CD30)
        Me.Controls.Add(Me.txt_CD29)
        Me.Controls.Add(Me.txt_名称29)
        Me.Controls.Add(Me.txt_CD28)
        Me.Controls.Add(Me.txt_名称28)
        Me.Controls.Add(Me.txt_CD27)
        Me.Controls.Add(Me.txt_名称27)
        Me.Controls.Add(Me.txt_CD26)
        Me.Controls.Add(Me.lbl_行20)
        Me.Controls.Add(Me.txt_名称26)
        Me.Controls.Add(Me.lbl_行21)
        Me.Controls.Add(Me.txt_CD25)
        Me.Controls.Add(Me.lbl_行22)
        Me.Controls.Add(Me.txt_名称25)
        Me.Controls.Add(Me.lbl_行23)
        Me.Controls.Add(Me.txt_CD24)
        Me.Controls.Add(Me.lbl_行24)
        Me.Controls.Add(Me.txt_名称24)
        Me.Controls.Add(Me.lbl_行25)
        Me.Controls.Add(Me.txt_CD23)
        Me.Controls.Add(Me.lbl_行26)
        Me.Controls.Add(Me.txt_名称23)
        Me.Controls.Add(Me.lbl_行27)
        Me.Controls.Add(Me.txt_CD22)
        Me.Controls.Add(Me.lbl_行28)
        Me.Controls.Add(Me.txt_名称22)
        Me.Controls.Add(Me.lbl_行29)
        Me.Controls.Add(Me.txt_CD21)
        Me.Controls.Add(Me.txt_名称20)
        Me.Controls.Add(Me.txt_名称21)
        Me.Controls.Add(Me.txt_CD20)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txt_CD18)
        Me.Controls.Add(Me.txt_CD03)
        Me.Controls.Add(Me.txt_名称18)
        Me.Controls.Add(Me.txt_CD17)
        Me.Controls.Add(Me.txt_名称03)
        Me.Controls.Add(Me.txt_名称17)
        Me.Controls.Add(Me.txt_CD16)
        Me.Controls.Add(Me.txt_CD02)
        Me.Controls.Add(Me.txt_名称16)
        Me.Controls.Add(Me.txt_CD15)
        Me.Controls.Add(Me.txt_名称02)
        Me.Controls.Add(Me.txt_名称15)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.txt_CD01)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_名称01)
        Me.Controls.Add(Me.txt_名称04)
        Me.Controls.Add(Me.txt_CD00)
        Me.Controls.Add(Me.txt_CD04)
        Me.Controls.Add(Me.txt_名称00)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_CD14)
        Me.Controls.Add(Me.lbl_名称)
        Me.Controls.Add(Me.txt_名称14)
        Me.Controls.Add(Me.lbl_行00)
        Me.Controls.Add(Me.txt_CD13)
        Me.Controls.Add(Me.lbl_行01)
        Me.Controls.Add(Me.VScrollBar)
        Me.Controls.Add(Me.txt_名称13)
        Me.Controls.Add(Me.lbl_行02)
        Me.Controls.Add(Me.txt_CD12)
        Me.Controls.Add(Me.lbl_行03)
        Me.Controls.Add(Me.txt_名称12)
        Me.Controls.Add(Me.lbl_行04)
        Me.Controls.Add(Me.txt_CD11)
        Me.Controls.Add(Me.lbl_行05)
        Me.Controls.Add(Me.txt_名称11)
        Me.Controls.Add(Me.lbl_行06)
        Me.Controls.Add(Me.txt_CD10)
        Me.Controls.Add(Me.lbl_行07)
        Me.Controls.Add(Me.txt_名称10)
        Me.Controls.Add(Me.lbl_行08)
        Me.Controls.Add(Me.txt_CD09)
        Me.Controls.Add(Me.lbl_行09)
        Me.Controls.Add(Me.lbl_行19)
        Me.Controls.Add(Me.txt_名称09)
        Me.Controls.Add(Me.lbl_行18)
        Me.Controls.Add(Me.lbl_行10)
        Me.Controls.Add(Me.lbl_行17)
        Me.Controls.Add(Me.txt_CD08)
        Me.Controls.Add(Me.lbl_行16)
        Me.Controls.Add(Me.lbl_行11)
        Me.Controls.Add(Me.lbl_行15)
        Me.Controls.Add(Me.txt_名称08)
        Me.Controls.Add(Me.lbl_行12)
        Me.Controls.Add(Me.txt_CD07)
        Me.Controls.Add(Me.txt_CD19)
        Me.Controls.Add(Me.lbl_行13)
        Me.Controls.Add(Me.txt_名称19)
        Me.Controls.Add(Me.txt_名称07)
        Me.Controls.Add(Me.lbl_行14)
        Me.Controls.Add(Me.txt_CD06)
        Me.Controls.Add(Me.txt_名称05)
        Me.Controls.Add(Me.txt_名称06)
        Me.Controls.Add(Me.txt_CD05)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "M福祉番号"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "福祉番号"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
