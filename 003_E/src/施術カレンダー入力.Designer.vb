Partial Class 施術カレンダー入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(施術カレンダー入力))
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.転帰 = New System.Windows.Forms.ComboBox()
        Me._Label_31 = New System.Windows.Forms.Label()
        Me.集計月度 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Chk_返戻会 = New System.Windows.Forms.CheckBox()
        Me.lbl_曜日 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._Label_21 = New System.Windows.Forms.Label()
        Me.lbl_経過所見 = New System.Windows.Forms.Label()
        Me.経過所見 = New System.Windows.Forms.TextBox()
        Me.Btn_リセット = New System.Windows.Forms.Button()
        Me.DataGridView = New System.Windows.Forms.DataGridView()
        Me.前患家名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.住所 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.距離 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.回数 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.行 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.提出回数 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_施術日数 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_往療日数 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.db施術別 = New System.Windows.Forms.Label()
        Me._Label_42 = New System.Windows.Forms.Label()
        Me.画面制御FLG = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Chk_初検料 = New System.Windows.Forms.CheckBox()
        Me.dbマ部位数1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.dbマ部位数2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Btn_拡大表示 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Chk_返戻保 = New System.Windows.Forms.CheckBox()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.Btn_検索 = New System.Windows.Forms.Button()
        Me.患者ID = New System.Windows.Forms.TextBox()
        Me.Btn_ESC = New System.Windows.Forms.Button()
        Me.Btn_保存 = New System.Windows.Forms.Button()
        Me.Btn_連続発行 = New System.Windows.Forms.CheckBox()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.db往療 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.db温罨 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.db変肢数 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.db鍼灸 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.db初療日 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.db要加療日S = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.db電気針 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.db電気温灸器 = New System.Windows.Forms.Label()
        Me.db電気光線器具 = New System.Windows.Forms.Label()
        Me.db保険種別 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.db負担割合 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.db傷病名 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.db主要症状 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.db傷病名他 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Btn_金額確認 = New System.Windows.Forms.Button()
        Me.lbl_傷病名 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lbl_経過所見説明 = New System.Windows.Forms.Label()
        Me.db交付料 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Chk_施術終了 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lbl_施術者番号 = New System.Windows.Forms.Label()
        Me.lbl_施術者番号2 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lbl_施術者番号1 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.db要加療日E = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.KH前患家名 = New System.Windows.Forms.ComboBox()
        Me.KH訪問 = New System.Windows.Forms.CheckBox()
        Me.KH施術者番号 = New System.Windows.Forms.TextBox()
        Me.施術FLG = New System.Windows.Forms.Label()
        Me.KH施術 = New System.Windows.Forms.CheckBox()
        Me.KH日 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.db変形部位_左下肢 = New System.Windows.Forms.Label()
        Me.db変形部位_左上肢 = New System.Windows.Forms.Label()
        Me.db変形部位_右下肢 = New System.Windows.Forms.Label()
        Me.db変形部位_右上肢 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.db施術部位2_左下肢 = New System.Windows.Forms.Label()
        Me.db施術部位2_左上肢 = New System.Windows.Forms.Label()
        Me.db施術部位2_右下肢 = New System.Windows.Forms.Label()
        Me.db施術部位2_右上肢 = New System.Windows.Forms.Label()
        Me.db施術部位2_躰幹 = New System.Windows.Forms.Label()
        Me.db施術部位_左下肢 = New System.Windows.Forms.Label()
        Me.db施術部位_左上肢 = New System.Windows.Forms.Label()
        Me.db施術部位_右下肢 = New System.Windows.Forms.Label()
        Me.db施術部位_右上肢 = New System.Windows.Forms.Label()
        Me.db施術部位_躰幹 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.KH施術なし = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.HK訪問色4 = New System.Windows.Forms.Label()
        Me.HK訪問色3 = New System.Windows.Forms.Label()
        Me.HK訪問色2 = New System.Windows.Forms.Label()
        Me.HK訪問色1 = New System.Windows.Forms.Label()
        Me.dbまる福自己負担額 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.dbまる福自己負担 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.dbまる福種別 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ToolStrip見出.SuspendLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.lbl_施術者名})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 14
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(257, 37)
        Me.ToolStripLabel1.Text = "施術カレンダー入力"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!)
        Me.lbl_施術者名.ForeColor = System.Drawing.Color.White
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Size = New System.Drawing.Size(120, 37)
        Me.lbl_施術者名.Text = "施術者名"
        '
        'lbl_患者名
        '
        Me.lbl_患者名.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名.Location = New System.Drawing.Point(103, 79)
        Me.lbl_患者名.Name = "lbl_患者名"
        Me.lbl_患者名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者名.Size = New System.Drawing.Size(199, 26)
        Me.lbl_患者名.TabIndex = 434
        Me.lbl_患者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(17, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(85, 26)
        Me.Label2.TabIndex = 432
        Me.Label2.Text = "患者名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '転帰
        '
        Me.転帰.BackColor = System.Drawing.SystemColors.Window
        Me.転帰.Cursor = System.Windows.Forms.Cursors.Default
        Me.転帰.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.転帰.Enabled = False
        Me.転帰.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.転帰.ForeColor = System.Drawing.SystemColors.WindowText
        Me.転帰.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.転帰.Items.AddRange(New Object() {"継続", "治癒", "中止", "転医"})
        Me.転帰.Location = New System.Drawing.Point(103, 142)
        Me.転帰.Name = "転帰"
        Me.転帰.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.転帰.Size = New System.Drawing.Size(82, 27)
        Me.転帰.TabIndex = 2
        '
        '_Label_31
        '
        Me._Label_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_31.ForeColor = System.Drawing.Color.White
        Me._Label_31.Location = New System.Drawing.Point(17, 142)
        Me._Label_31.Name = "_Label_31"
        Me._Label_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_31.Size = New System.Drawing.Size(85, 27)
        Me._Label_31.TabIndex = 438
        Me._Label_31.Text = "転帰"
        Me._Label_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '集計月度
        '
        Me.集計月度.BackColor = System.Drawing.SystemColors.Window
        Me.集計月度.Cursor = System.Windows.Forms.Cursors.Default
        Me.集計月度.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.集計月度.Enabled = False
        Me.集計月度.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.集計月度.ForeColor = System.Drawing.SystemColors.WindowText
        Me.集計月度.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.集計月度.Location = New System.Drawing.Point(103, 170)
        Me.集計月度.Name = "集計月度"
        Me.集計月度.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.集計月度.Size = New System.Drawing.Size(199, 27)
        Me.集計月度.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(85, 27)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "集計月度"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chk_返戻会
        '
        Me.Chk_返戻会.AutoSize = True
        Me.Chk_返戻会.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_返戻会.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_返戻会.Enabled = False
        Me.Chk_返戻会.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_返戻会.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_返戻会.Location = New System.Drawing.Point(317, 176)
        Me.Chk_返戻会.Name = "Chk_返戻会"
        Me.Chk_返戻会.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_返戻会.Size = New System.Drawing.Size(96, 20)
        Me.Chk_返戻会.TabIndex = 7
        Me.Chk_返戻会.Text = "返戻（会）"
        Me.Chk_返戻会.UseVisualStyleBackColor = False
        '
        'lbl_曜日
        '
        Me.lbl_曜日.BackColor = System.Drawing.Color.Maroon
        Me.lbl_曜日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_曜日.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_曜日.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_曜日.ForeColor = System.Drawing.Color.White
        Me.lbl_曜日.Location = New System.Drawing.Point(17, 235)
        Me.lbl_曜日.Name = "lbl_曜日"
        Me.lbl_曜日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_曜日.Size = New System.Drawing.Size(139, 22)
        Me.lbl_曜日.TabIndex = 442
        Me.lbl_曜日.Text = "日"
        Me.lbl_曜日.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(157, 235)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(138, 22)
        Me.Label6.TabIndex = 443
        Me.Label6.Text = "月"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(435, 235)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(138, 22)
        Me.Label7.TabIndex = 445
        Me.Label7.Text = "水"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(296, 235)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(138, 22)
        Me.Label8.TabIndex = 444
        Me.Label8.Text = "火"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(713, 235)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(138, 22)
        Me.Label9.TabIndex = 447
        Me.Label9.Text = "金"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(574, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(138, 22)
        Me.Label10.TabIndex = 446
        Me.Label10.Text = "木"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(852, 235)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(139, 22)
        Me.Label11.TabIndex = 448
        Me.Label11.Text = "土"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label_21
        '
        Me._Label_21.AutoSize = True
        Me._Label_21.BackColor = System.Drawing.SystemColors.Control
        Me._Label_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_21.Location = New System.Drawing.Point(182, 290)
        Me._Label_21.Name = "_Label_21"
        Me._Label_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_21.Size = New System.Drawing.Size(240, 13)
        Me._Label_21.TabIndex = 455
        Me._Label_21.Text = "※画面Load時に、コントロール作成します。"
        Me._Label_21.Visible = False
        '
        'lbl_経過所見
        '
        Me.lbl_経過所見.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lbl_経過所見.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_経過所見.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_経過所見.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_経過所見.ForeColor = System.Drawing.Color.White
        Me.lbl_経過所見.Location = New System.Drawing.Point(17, 561)
        Me.lbl_経過所見.Name = "lbl_経過所見"
        Me.lbl_経過所見.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_経過所見.Size = New System.Drawing.Size(33, 107)
        Me.lbl_経過所見.TabIndex = 457
        Me.lbl_経過所見.Text = "施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "経" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "過" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "見"
        Me.lbl_経過所見.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '経過所見
        '
        Me.経過所見.BackColor = System.Drawing.SystemColors.Window
        Me.経過所見.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.経過所見.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.経過所見.Enabled = False
        Me.経過所見.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.経過所見.ForeColor = System.Drawing.SystemColors.WindowText
        Me.経過所見.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.経過所見.Location = New System.Drawing.Point(51, 561)
        Me.経過所見.MaxLength = 0
        Me.経過所見.Multiline = True
        Me.経過所見.Name = "経過所見"
        Me.経過所見.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.経過所見.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.経過所見.Size = New System.Drawing.Size(735, 107)
        Me.経過所見.TabIndex = 9
        '
        'Btn_リセット
        '
        Me.Btn_リセット.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_リセット.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_リセット.Enabled = False
        Me.Btn_リセット.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_リセット.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_リセット.Image = CType(resources.GetObject("Btn_リセット.Image"), System.Drawing.Image)
        Me.Btn_リセット.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_リセット.Location = New System.Drawing.Point(811, 617)
        Me.Btn_リセット.Name = "Btn_リセット"
        Me.Btn_リセット.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_リセット.Size = New System.Drawing.Size(164, 41)
        Me.Btn_リセット.TabIndex = 10
        Me.Btn_リセット.TabStop = False
        Me.Btn_リセット.Text = "カレンダーリセット"
        Me.Btn_リセット.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_リセット.UseVisualStyleBackColor = False
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.AllowUserToDeleteRows = False
        Me.DataGridView.AllowUserToResizeRows = False
        Me.DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.前患家名, Me.住所, Me.距離, Me.回数, Me.行})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView.EnableHeadersVisualStyles = False
        Me.DataGridView.Location = New System.Drawing.Point(483, 98)
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.ReadOnly = True
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView.RowHeadersWidth = 20
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView.RowTemplate.DefaultCellStyle.BackColor = System.Drawing.SystemColors.Window
        Me.DataGridView.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DataGridView.RowTemplate.DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridView.RowTemplate.DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView.RowTemplate.Height = 20
        Me.DataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView.Size = New System.Drawing.Size(509, 128)
        Me.DataGridView.StandardTab = True
        Me.DataGridView.TabIndex = 13
        Me.DataGridView.TabStop = False
        '
        '前患家名
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.前患家名.DefaultCellStyle = DataGridViewCellStyle1
        Me.前患家名.Frozen = True
        Me.前患家名.HeaderText = "前患家名"
        Me.前患家名.Name = "前患家名"
        Me.前患家名.ReadOnly = True
        Me.前患家名.Width = 130
        '
        '住所
        '
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.住所.DefaultCellStyle = DataGridViewCellStyle2
        Me.住所.Frozen = True
        Me.住所.HeaderText = "住所"
        Me.住所.Name = "住所"
        Me.住所.ReadOnly = True
        Me.住所.Width = 240
        '
        '距離
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.距離.DefaultCellStyle = DataGridViewCellStyle3
        Me.距離.Frozen = True
        Me.距離.HeaderText = "距離"
        Me.距離.Name = "距離"
        Me.距離.ReadOnly = True
        Me.距離.Width = 50
        '
        '回数
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.回数.DefaultCellStyle = DataGridViewCellStyle4
        Me.回数.Frozen = True
        Me.回数.HeaderText = "回数"
        Me.回数.Name = "回数"
        Me.回数.ReadOnly = True
        Me.回数.Width = 50
        '
        '行
        '
        Me.行.Frozen = True
        Me.行.HeaderText = "行"
        Me.行.Name = "行"
        Me.行.ReadOnly = True
        Me.行.Visible = False
        Me.行.Width = 25
        '
        '提出回数
        '
        Me.提出回数.AcceptsReturn = True
        Me.提出回数.BackColor = System.Drawing.SystemColors.Window
        Me.提出回数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.提出回数.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.提出回数.Enabled = False
        Me.提出回数.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.提出回数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.提出回数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.提出回数.Location = New System.Drawing.Point(103, 198)
        Me.提出回数.MaxLength = 3
        Me.提出回数.Name = "提出回数"
        Me.提出回数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.提出回数.Size = New System.Drawing.Size(40, 27)
        Me.提出回数.TabIndex = 4
        Me.提出回数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(149, 206)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(24, 16)
        Me.Label27.TabIndex = 490
        Me.Label27.Text = "回"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(17, 198)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(85, 27)
        Me.Label12.TabIndex = 491
        Me.Label12.Text = "提出回数"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.SteelBlue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(812, 559)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(106, 26)
        Me.Label13.TabIndex = 492
        Me.Label13.Text = "施術日数"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_施術日数
        '
        Me.lbl_施術日数.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術日数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術日数.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術日数.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術日数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術日数.Location = New System.Drawing.Point(919, 559)
        Me.lbl_施術日数.Name = "lbl_施術日数"
        Me.lbl_施術日数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術日数.Size = New System.Drawing.Size(40, 27)
        Me.lbl_施術日数.TabIndex = 493
        Me.lbl_施術日数.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(961, 565)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.TabIndex = 494
        Me.Label15.Text = "日"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(961, 593)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 497
        Me.Label16.Text = "日"
        '
        'lbl_往療日数
        '
        Me.lbl_往療日数.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_往療日数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_往療日数.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_往療日数.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_往療日数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_往療日数.Location = New System.Drawing.Point(919, 585)
        Me.lbl_往療日数.Name = "lbl_往療日数"
        Me.lbl_往療日数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_往療日数.Size = New System.Drawing.Size(40, 27)
        Me.lbl_往療日数.TabIndex = 496
        Me.lbl_往療日数.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.SteelBlue
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(812, 586)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(106, 26)
        Me.Label18.TabIndex = 495
        Me.Label18.Text = "往療日数"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'db施術別
        '
        Me.db施術別.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術別.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術別.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術別.Location = New System.Drawing.Point(278, 392)
        Me.db施術別.Name = "db施術別"
        Me.db施術別.Size = New System.Drawing.Size(24, 20)
        Me.db施術別.TabIndex = 500
        Me.db施術別.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術別.Visible = False
        '
        '_Label_42
        '
        Me._Label_42.AutoSize = True
        Me._Label_42.BackColor = System.Drawing.SystemColors.Control
        Me._Label_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_42.Location = New System.Drawing.Point(158, 396)
        Me._Label_42.Name = "_Label_42"
        Me._Label_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_42.Size = New System.Drawing.Size(116, 13)
        Me._Label_42.TabIndex = 499
        Me._Label_42.Text = "db施術別(0:ﾏ、1:鍼)"
        Me._Label_42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label_42.Visible = False
        '
        '画面制御FLG
        '
        Me.画面制御FLG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.画面制御FLG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画面制御FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.画面制御FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.画面制御FLG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.画面制御FLG.Location = New System.Drawing.Point(950, 367)
        Me.画面制御FLG.Name = "画面制御FLG"
        Me.画面制御FLG.Size = New System.Drawing.Size(24, 20)
        Me.画面制御FLG.TabIndex = 510
        Me.画面制御FLG.Text = "0"
        Me.画面制御FLG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.画面制御FLG.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(865, 371)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(82, 13)
        Me.Label21.TabIndex = 509
        Me.Label21.Text = "画面制御FLG"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label21.Visible = False
        '
        'Chk_初検料
        '
        Me.Chk_初検料.AutoSize = True
        Me.Chk_初検料.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_初検料.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_初検料.Enabled = False
        Me.Chk_初検料.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_初検料.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_初検料.Location = New System.Drawing.Point(201, 203)
        Me.Chk_初検料.Name = "Chk_初検料"
        Me.Chk_初検料.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_初検料.Size = New System.Drawing.Size(106, 20)
        Me.Chk_初検料.TabIndex = 5
        Me.Chk_初検料.Text = "初検料なし"
        Me.Chk_初検料.UseVisualStyleBackColor = False
        '
        'dbマ部位数1
        '
        Me.dbマ部位数1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbマ部位数1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dbマ部位数1.Cursor = System.Windows.Forms.Cursors.Default
        Me.dbマ部位数1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dbマ部位数1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dbマ部位数1.Location = New System.Drawing.Point(278, 413)
        Me.dbマ部位数1.Name = "dbマ部位数1"
        Me.dbマ部位数1.Size = New System.Drawing.Size(24, 20)
        Me.dbマ部位数1.TabIndex = 512
        Me.dbマ部位数1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.dbマ部位数1.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(197, 417)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(77, 13)
        Me.Label22.TabIndex = 511
        Me.Label22.Text = "dbマ部位数1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label22.Visible = False
        '
        'dbマ部位数2
        '
        Me.dbマ部位数2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbマ部位数2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dbマ部位数2.Cursor = System.Windows.Forms.Cursors.Default
        Me.dbマ部位数2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dbマ部位数2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dbマ部位数2.Location = New System.Drawing.Point(278, 434)
        Me.dbマ部位数2.Name = "dbマ部位数2"
        Me.dbマ部位数2.Size = New System.Drawing.Size(24, 20)
        Me.dbマ部位数2.TabIndex = 514
        Me.dbマ部位数2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.dbマ部位数2.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(197, 438)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 513
        Me.Label24.Text = "dbマ部位数2"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label24.Visible = False
        '
        'Btn_拡大表示
        '
        Me.Btn_拡大表示.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_拡大表示.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_拡大表示.Enabled = False
        Me.Btn_拡大表示.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_拡大表示.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_拡大表示.Image = CType(resources.GetObject("Btn_拡大表示.Image"), System.Drawing.Image)
        Me.Btn_拡大表示.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_拡大表示.Location = New System.Drawing.Point(418, 185)
        Me.Btn_拡大表示.Name = "Btn_拡大表示"
        Me.Btn_拡大表示.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_拡大表示.Size = New System.Drawing.Size(63, 42)
        Me.Btn_拡大表示.TabIndex = 518
        Me.Btn_拡大表示.TabStop = False
        Me.Btn_拡大表示.Text = "拡大" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "表示"
        Me.Btn_拡大表示.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_拡大表示.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(797, 545)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(194, 123)
        Me.Label19.TabIndex = 676
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_返戻保
        '
        Me.Chk_返戻保.AutoSize = True
        Me.Chk_返戻保.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_返戻保.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_返戻保.Enabled = False
        Me.Chk_返戻保.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_返戻保.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_返戻保.Location = New System.Drawing.Point(317, 203)
        Me.Chk_返戻保.Name = "Chk_返戻保"
        Me.Chk_返戻保.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_返戻保.Size = New System.Drawing.Size(96, 20)
        Me.Chk_返戻保.TabIndex = 8
        Me.Chk_返戻保.Text = "返戻（保）"
        Me.Chk_返戻保.UseVisualStyleBackColor = False
        '
        'lbl_患者ID
        '
        Me.lbl_患者ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者ID.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID.ForeColor = System.Drawing.Color.White
        Me.lbl_患者ID.Location = New System.Drawing.Point(17, 52)
        Me.lbl_患者ID.Name = "lbl_患者ID"
        Me.lbl_患者ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者ID.Size = New System.Drawing.Size(85, 26)
        Me.lbl_患者ID.TabIndex = 680
        Me.lbl_患者ID.Text = "患者ID※"
        Me.lbl_患者ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_検索
        '
        Me.Btn_検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_検索.Image = CType(resources.GetObject("Btn_検索.Image"), System.Drawing.Image)
        Me.Btn_検索.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_検索.Location = New System.Drawing.Point(200, 40)
        Me.Btn_検索.Name = "Btn_検索"
        Me.Btn_検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_検索.Size = New System.Drawing.Size(102, 38)
        Me.Btn_検索.TabIndex = 1
        Me.Btn_検索.TabStop = False
        Me.Btn_検索.Text = "検索 (F1)"
        Me.Btn_検索.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_検索.UseVisualStyleBackColor = False
        '
        '患者ID
        '
        Me.患者ID.AcceptsReturn = True
        Me.患者ID.BackColor = System.Drawing.SystemColors.Window
        Me.患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.患者ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.患者ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.患者ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.患者ID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.患者ID.Location = New System.Drawing.Point(103, 52)
        Me.患者ID.MaxLength = 4
        Me.患者ID.Name = "患者ID"
        Me.患者ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.患者ID.Size = New System.Drawing.Size(67, 26)
        Me.患者ID.TabIndex = 0
        Me.患者ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_ESC
        '
        Me.Btn_ESC.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_ESC.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ESC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_ESC.Image = CType(resources.GetObject("Btn_ESC.Image"), System.Drawing.Image)
        Me.Btn_ESC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ESC.Location = New System.Drawing.Point(872, 43)
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_ESC.Size = New System.Drawing.Size(120, 50)
        Me.Btn_ESC.TabIndex = 682
        Me.Btn_ESC.TabStop = False
        Me.Btn_ESC.Text = "終了 ESC"
        Me.Btn_ESC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_ESC.UseVisualStyleBackColor = False
        '
        'Btn_保存
        '
        Me.Btn_保存.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_保存.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_保存.Enabled = False
        Me.Btn_保存.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_保存.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_保存.Image = CType(resources.GetObject("Btn_保存.Image"), System.Drawing.Image)
        Me.Btn_保存.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_保存.Location = New System.Drawing.Point(747, 43)
        Me.Btn_保存.Name = "Btn_保存"
        Me.Btn_保存.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_保存.Size = New System.Drawing.Size(120, 50)
        Me.Btn_保存.TabIndex = 681
        Me.Btn_保存.TabStop = False
        Me.Btn_保存.Text = "保存 F12"
        Me.Btn_保存.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保存.UseVisualStyleBackColor = False
        '
        'Btn_連続発行
        '
        Me.Btn_連続発行.Appearance = System.Windows.Forms.Appearance.Button
        Me.Btn_連続発行.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_連続発行.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_連続発行.Enabled = False
        Me.Btn_連続発行.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_連続発行.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_連続発行.Image = CType(resources.GetObject("Btn_連続発行.Image"), System.Drawing.Image)
        Me.Btn_連続発行.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_連続発行.Location = New System.Drawing.Point(483, 48)
        Me.Btn_連続発行.Name = "Btn_連続発行"
        Me.Btn_連続発行.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_連続発行.Size = New System.Drawing.Size(116, 45)
        Me.Btn_連続発行.TabIndex = 2
        Me.Btn_連続発行.TabStop = False
        Me.Btn_連続発行.Text = "連続印刷 OFF"
        Me.Btn_連続発行.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_連続発行.UseVisualStyleBackColor = False
        '
        'StatusBar
        '
        Me.StatusBar.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusBar.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 680)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(1004, 22)
        Me.StatusBar.TabIndex = 685
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.AutoSize = False
        Me.ToolStripStatusLabel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.ToolStripStatusLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(500, 22)
        Me.ToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'db往療
        '
        Me.db往療.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db往療.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db往療.Cursor = System.Windows.Forms.Cursors.Default
        Me.db往療.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db往療.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db往療.Location = New System.Drawing.Point(391, 373)
        Me.db往療.Name = "db往療"
        Me.db往療.Size = New System.Drawing.Size(24, 20)
        Me.db往療.TabIndex = 687
        Me.db往療.Text = "0"
        Me.db往療.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db往療.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(342, 377)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 686
        Me.Label3.Text = "db往療"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label3.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(169, 332)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(242, 13)
        Me.Label1.TabIndex = 688
        Me.Label1.Text = "↓患者ID_Keydownで、DBより読み込むもの"
        Me.Label1.Visible = False
        '
        'db温罨
        '
        Me.db温罨.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db温罨.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db温罨.Cursor = System.Windows.Forms.Cursors.Default
        Me.db温罨.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db温罨.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db温罨.Location = New System.Drawing.Point(278, 455)
        Me.db温罨.Name = "db温罨"
        Me.db温罨.Size = New System.Drawing.Size(24, 20)
        Me.db温罨.TabIndex = 690
        Me.db温罨.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db温罨.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(146, 459)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(128, 13)
        Me.Label26.TabIndex = 689
        Me.Label26.Text = "db温罨(1温罨、2温電)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label26.Visible = False
        '
        'db変肢数
        '
        Me.db変肢数.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db変肢数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db変肢数.Cursor = System.Windows.Forms.Cursors.Default
        Me.db変肢数.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db変肢数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db変肢数.Location = New System.Drawing.Point(278, 476)
        Me.db変肢数.Name = "db変肢数"
        Me.db変肢数.Size = New System.Drawing.Size(24, 20)
        Me.db変肢数.TabIndex = 692
        Me.db変肢数.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db変肢数.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(216, 480)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(58, 13)
        Me.Label28.TabIndex = 691
        Me.Label28.Text = "db変肢数"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label28.Visible = False
        '
        'db鍼灸
        '
        Me.db鍼灸.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db鍼灸.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db鍼灸.Cursor = System.Windows.Forms.Cursors.Default
        Me.db鍼灸.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db鍼灸.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db鍼灸.Location = New System.Drawing.Point(391, 352)
        Me.db鍼灸.Name = "db鍼灸"
        Me.db鍼灸.Size = New System.Drawing.Size(24, 20)
        Me.db鍼灸.TabIndex = 694
        Me.db鍼灸.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db鍼灸.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(342, 356)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(45, 13)
        Me.Label29.TabIndex = 693
        Me.Label29.Text = "db鍼灸"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label29.Visible = False
        '
        'db初療日
        '
        Me.db初療日.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db初療日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db初療日.Cursor = System.Windows.Forms.Cursors.Default
        Me.db初療日.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db初療日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db初療日.Location = New System.Drawing.Point(391, 394)
        Me.db初療日.Name = "db初療日"
        Me.db初療日.Size = New System.Drawing.Size(82, 20)
        Me.db初療日.TabIndex = 696
        Me.db初療日.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.db初療日.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(329, 398)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(58, 13)
        Me.Label30.TabIndex = 695
        Me.Label30.Text = "db初療日"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label30.Visible = False
        '
        'db要加療日S
        '
        Me.db要加療日S.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db要加療日S.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db要加療日S.Cursor = System.Windows.Forms.Cursors.Default
        Me.db要加療日S.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db要加療日S.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db要加療日S.Location = New System.Drawing.Point(391, 415)
        Me.db要加療日S.Name = "db要加療日S"
        Me.db要加療日S.Size = New System.Drawing.Size(82, 20)
        Me.db要加療日S.TabIndex = 698
        Me.db要加療日S.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.db要加療日S.Visible = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(308, 418)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(79, 13)
        Me.Label31.TabIndex = 697
        Me.Label31.Text = "db要加療日S"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label31.Visible = False
        '
        'db電気針
        '
        Me.db電気針.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db電気針.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db電気針.Cursor = System.Windows.Forms.Cursors.Default
        Me.db電気針.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db電気針.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db電気針.Location = New System.Drawing.Point(661, 351)
        Me.db電気針.Name = "db電気針"
        Me.db電気針.Size = New System.Drawing.Size(24, 20)
        Me.db電気針.TabIndex = 700
        Me.db電気針.Text = "0"
        Me.db電気針.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db電気針.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(422, 356)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(239, 13)
        Me.Label32.TabIndex = 699
        Me.Label32.Text = "db電気針/db電気温灸器/db電気光線器具"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label32.Visible = False
        '
        'db電気温灸器
        '
        Me.db電気温灸器.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db電気温灸器.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db電気温灸器.Cursor = System.Windows.Forms.Cursors.Default
        Me.db電気温灸器.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db電気温灸器.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db電気温灸器.Location = New System.Drawing.Point(686, 351)
        Me.db電気温灸器.Name = "db電気温灸器"
        Me.db電気温灸器.Size = New System.Drawing.Size(24, 20)
        Me.db電気温灸器.TabIndex = 701
        Me.db電気温灸器.Text = "0"
        Me.db電気温灸器.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db電気温灸器.Visible = False
        '
        'db電気光線器具
        '
        Me.db電気光線器具.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db電気光線器具.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db電気光線器具.Cursor = System.Windows.Forms.Cursors.Default
        Me.db電気光線器具.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db電気光線器具.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db電気光線器具.Location = New System.Drawing.Point(711, 351)
        Me.db電気光線器具.Name = "db電気光線器具"
        Me.db電気光線器具.Size = New System.Drawing.Size(24, 20)
        Me.db電気光線器具.TabIndex = 702
        Me.db電気光線器具.Text = "0"
        Me.db電気光線器具.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db電気光線器具.Visible = False
        '
        'db保険種別
        '
        Me.db保険種別.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db保険種別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db保険種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.db保険種別.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db保険種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db保険種別.Location = New System.Drawing.Point(278, 350)
        Me.db保険種別.Name = "db保険種別"
        Me.db保険種別.Size = New System.Drawing.Size(24, 20)
        Me.db保険種別.TabIndex = 704
        Me.db保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db保険種別.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(204, 354)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(71, 13)
        Me.Label33.TabIndex = 703
        Me.Label33.Text = "db保険種別"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label33.Visible = False
        '
        'db負担割合
        '
        Me.db負担割合.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db負担割合.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db負担割合.Cursor = System.Windows.Forms.Cursors.Default
        Me.db負担割合.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db負担割合.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db負担割合.Location = New System.Drawing.Point(278, 371)
        Me.db負担割合.Name = "db負担割合"
        Me.db負担割合.Size = New System.Drawing.Size(24, 20)
        Me.db負担割合.TabIndex = 706
        Me.db負担割合.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db負担割合.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(204, 375)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(71, 13)
        Me.Label34.TabIndex = 705
        Me.Label34.Text = "db負担割合"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label34.Visible = False
        '
        'db傷病名
        '
        Me.db傷病名.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db傷病名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db傷病名.Cursor = System.Windows.Forms.Cursors.Default
        Me.db傷病名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db傷病名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db傷病名.Location = New System.Drawing.Point(560, 397)
        Me.db傷病名.Name = "db傷病名"
        Me.db傷病名.Size = New System.Drawing.Size(82, 20)
        Me.db傷病名.TabIndex = 708
        Me.db傷病名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.db傷病名.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(499, 401)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(58, 13)
        Me.Label35.TabIndex = 707
        Me.Label35.Text = "db傷病名"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label35.Visible = False
        '
        'db主要症状
        '
        Me.db主要症状.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db主要症状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db主要症状.Cursor = System.Windows.Forms.Cursors.Default
        Me.db主要症状.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db主要症状.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db主要症状.Location = New System.Drawing.Point(559, 439)
        Me.db主要症状.Name = "db主要症状"
        Me.db主要症状.Size = New System.Drawing.Size(82, 20)
        Me.db主要症状.TabIndex = 710
        Me.db主要症状.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.db主要症状.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(485, 443)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(71, 13)
        Me.Label36.TabIndex = 709
        Me.Label36.Text = "db主要症状"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label36.Visible = False
        '
        'db傷病名他
        '
        Me.db傷病名他.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db傷病名他.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db傷病名他.Cursor = System.Windows.Forms.Cursors.Default
        Me.db傷病名他.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db傷病名他.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db傷病名他.Location = New System.Drawing.Point(559, 418)
        Me.db傷病名他.Name = "db傷病名他"
        Me.db傷病名他.Size = New System.Drawing.Size(82, 20)
        Me.db傷病名他.TabIndex = 712
        Me.db傷病名他.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.db傷病名他.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(486, 422)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(71, 13)
        Me.Label37.TabIndex = 711
        Me.Label37.Text = "db傷病名他"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label37.Visible = False
        '
        'Btn_金額確認
        '
        Me.Btn_金額確認.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_金額確認.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_金額確認.Enabled = False
        Me.Btn_金額確認.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_金額確認.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_金額確認.Image = CType(resources.GetObject("Btn_金額確認.Image"), System.Drawing.Image)
        Me.Btn_金額確認.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_金額確認.Location = New System.Drawing.Point(604, 48)
        Me.Btn_金額確認.Name = "Btn_金額確認"
        Me.Btn_金額確認.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_金額確認.Size = New System.Drawing.Size(106, 45)
        Me.Btn_金額確認.TabIndex = 713
        Me.Btn_金額確認.TabStop = False
        Me.Btn_金額確認.Text = "金額確認"
        Me.Btn_金額確認.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_金額確認.UseVisualStyleBackColor = False
        '
        'lbl_傷病名
        '
        Me.lbl_傷病名.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_傷病名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_傷病名.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_傷病名.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_傷病名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_傷病名.Location = New System.Drawing.Point(103, 106)
        Me.lbl_傷病名.Name = "lbl_傷病名"
        Me.lbl_傷病名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_傷病名.Size = New System.Drawing.Size(199, 27)
        Me.lbl_傷病名.TabIndex = 715
        Me.lbl_傷病名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(187, 266)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(551, 13)
        Me.Label38.TabIndex = 718
        Me.Label38.Text = "★AutoScalemodeは、Dpi設定にする！（＝DataGridViewの幅をDPIを元に手動Scaleしているため！）"
        Me.Label38.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(56, 524)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(362, 13)
        Me.Label23.TabIndex = 722
        Me.Label23.Text = "★施術経過所見は、拡大表示があるので、前面表示にすること！"
        Me.Label23.Visible = False
        '
        'lbl_経過所見説明
        '
        Me.lbl_経過所見説明.AutoSize = True
        Me.lbl_経過所見説明.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_経過所見説明.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_経過所見説明.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_経過所見説明.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_経過所見説明.Location = New System.Drawing.Point(465, 545)
        Me.lbl_経過所見説明.Name = "lbl_経過所見説明"
        Me.lbl_経過所見説明.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_経過所見説明.Size = New System.Drawing.Size(323, 14)
        Me.lbl_経過所見説明.TabIndex = 721
        Me.lbl_経過所見説明.Text = "（施術経過所見） Ctrl＋Enter：改行 　Ｆ４：拡大表示    "
        Me.lbl_経過所見説明.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'db交付料
        '
        Me.db交付料.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db交付料.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db交付料.Cursor = System.Windows.Forms.Cursors.Default
        Me.db交付料.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db交付料.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db交付料.Location = New System.Drawing.Point(391, 457)
        Me.db交付料.Name = "db交付料"
        Me.db交付料.Size = New System.Drawing.Size(24, 20)
        Me.db交付料.TabIndex = 731
        Me.db交付料.Text = "0"
        Me.db交付料.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db交付料.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(329, 461)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(58, 13)
        Me.Label39.TabIndex = 730
        Me.Label39.Text = "db交付料"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label39.Visible = False
        '
        'Chk_施術終了
        '
        Me.Chk_施術終了.AutoSize = True
        Me.Chk_施術終了.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_施術終了.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_施術終了.Enabled = False
        Me.Chk_施術終了.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_施術終了.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術終了.Location = New System.Drawing.Point(201, 145)
        Me.Chk_施術終了.Name = "Chk_施術終了"
        Me.Chk_施術終了.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_施術終了.Size = New System.Drawing.Size(95, 20)
        Me.Chk_施術終了.TabIndex = 6
        Me.Chk_施術終了.Text = "施術終了"
        Me.Chk_施術終了.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(308, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(173, 116)
        Me.Label25.TabIndex = 737
        '
        'lbl_施術者番号
        '
        Me.lbl_施術者番号.AutoSize = True
        Me.lbl_施術者番号.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_施術者番号.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術者番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者番号.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術者番号.Location = New System.Drawing.Point(312, 70)
        Me.lbl_施術者番号.Name = "lbl_施術者番号"
        Me.lbl_施術者番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術者番号.Size = New System.Drawing.Size(111, 15)
        Me.lbl_施術者番号.TabIndex = 749
        Me.lbl_施術者番号.Text = " ：施術管理者"
        '
        'lbl_施術者番号2
        '
        Me.lbl_施術者番号2.AutoSize = True
        Me.lbl_施術者番号2.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_施術者番号2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術者番号2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者番号2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術者番号2.Location = New System.Drawing.Point(397, 86)
        Me.lbl_施術者番号2.Name = "lbl_施術者番号2"
        Me.lbl_施術者番号2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術者番号2.Size = New System.Drawing.Size(79, 45)
        Me.lbl_施術者番号2.TabIndex = 748
        Me.lbl_施術者番号2.Text = "6：はひふ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7：まみむ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8：らりる"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(311, 52)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(151, 15)
        Me.Label40.TabIndex = 747
        Me.Label40.Text = "◆従事する施術者◆"
        '
        'lbl_施術者番号1
        '
        Me.lbl_施術者番号1.AutoSize = True
        Me.lbl_施術者番号1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_施術者番号1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術者番号1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者番号1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術者番号1.Location = New System.Drawing.Point(312, 86)
        Me.lbl_施術者番号1.Name = "lbl_施術者番号1"
        Me.lbl_施術者番号1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術者番号1.Size = New System.Drawing.Size(79, 75)
        Me.lbl_施術者番号1.TabIndex = 746
        Me.lbl_施術者番号1.Text = "1：あいう" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2：かきく" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3：さしす" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4：たちつ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5：なにぬ"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(17, 106)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(85, 27)
        Me.Label41.TabIndex = 751
        Me.Label41.Text = "傷病名"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'db要加療日E
        '
        Me.db要加療日E.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db要加療日E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db要加療日E.Cursor = System.Windows.Forms.Cursors.Default
        Me.db要加療日E.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db要加療日E.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db要加療日E.Location = New System.Drawing.Point(391, 436)
        Me.db要加療日E.Name = "db要加療日E"
        Me.db要加療日E.Size = New System.Drawing.Size(82, 20)
        Me.db要加療日E.TabIndex = 753
        Me.db要加療日E.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.db要加療日E.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(308, 439)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(78, 13)
        Me.Label43.TabIndex = 752
        Me.Label43.Text = "db要加療日E"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label43.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(77, 260)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(28, 27)
        Me.CheckBox1.TabIndex = 772
        Me.CheckBox1.Text = "施"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'KH前患家名
        '
        Me.KH前患家名.BackColor = System.Drawing.SystemColors.Window
        Me.KH前患家名.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH前患家名.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KH前患家名.DropDownWidth = 86
        Me.KH前患家名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH前患家名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KH前患家名.Location = New System.Drawing.Point(21, 288)
        Me.KH前患家名.Name = "KH前患家名"
        Me.KH前患家名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH前患家名.Size = New System.Drawing.Size(83, 23)
        Me.KH前患家名.TabIndex = 771
        Me.KH前患家名.Visible = False
        '
        'KH訪問
        '
        Me.KH訪問.Appearance = System.Windows.Forms.Appearance.Button
        Me.KH訪問.AutoCheck = False
        Me.KH訪問.BackColor = System.Drawing.SystemColors.Control
        Me.KH訪問.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH訪問.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KH訪問.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH訪問.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KH訪問.Location = New System.Drawing.Point(104, 287)
        Me.KH訪問.Name = "KH訪問"
        Me.KH訪問.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH訪問.Size = New System.Drawing.Size(51, 26)
        Me.KH訪問.TabIndex = 770
        Me.KH訪問.Text = "訪問"
        Me.KH訪問.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KH訪問.UseVisualStyleBackColor = False
        Me.KH訪問.Visible = False
        '
        'KH施術者番号
        '
        Me.KH施術者番号.AcceptsReturn = True
        Me.KH施術者番号.BackColor = System.Drawing.SystemColors.Window
        Me.KH施術者番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KH施術者番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KH施術者番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH施術者番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KH施術者番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KH施術者番号.Location = New System.Drawing.Point(132, 262)
        Me.KH施術者番号.MaxLength = 1
        Me.KH施術者番号.Name = "KH施術者番号"
        Me.KH施術者番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH施術者番号.Size = New System.Drawing.Size(22, 23)
        Me.KH施術者番号.TabIndex = 769
        Me.KH施術者番号.Text = "1"
        Me.KH施術者番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KH施術者番号.Visible = False
        '
        '施術FLG
        '
        Me.施術FLG.BackColor = System.Drawing.Color.Orange
        Me.施術FLG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.施術FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術FLG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術FLG.Location = New System.Drawing.Point(32, 264)
        Me.施術FLG.Name = "施術FLG"
        Me.施術FLG.Size = New System.Drawing.Size(15, 15)
        Me.施術FLG.TabIndex = 768
        Me.施術FLG.Text = "0"
        Me.施術FLG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.施術FLG.Visible = False
        '
        'KH施術
        '
        Me.KH施術.Appearance = System.Windows.Forms.Appearance.Button
        Me.KH施術.BackColor = System.Drawing.SystemColors.Control
        Me.KH施術.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH施術.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KH施術.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH施術.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KH施術.Location = New System.Drawing.Point(50, 260)
        Me.KH施術.Name = "KH施術"
        Me.KH施術.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH施術.Size = New System.Drawing.Size(28, 27)
        Me.KH施術.TabIndex = 766
        Me.KH施術.Text = "施"
        Me.KH施術.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KH施術.UseVisualStyleBackColor = False
        Me.KH施術.Visible = False
        '
        'KH日
        '
        Me.KH日.BackColor = System.Drawing.Color.Khaki
        Me.KH日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KH日.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH日.Font = New System.Drawing.Font("ＭＳ ゴシック", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH日.ForeColor = System.Drawing.Color.Black
        Me.KH日.Location = New System.Drawing.Point(17, 258)
        Me.KH日.Name = "KH日"
        Me.KH日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH日.Size = New System.Drawing.Size(140, 57)
        Me.KH日.TabIndex = 767
        Me.KH日.Text = "88"
        Me.KH日.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(702, 461)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 796
        Me.Label5.Text = "db変形部位"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label5.Visible = False
        '
        'db変形部位_左下肢
        '
        Me.db変形部位_左下肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db変形部位_左下肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db変形部位_左下肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db変形部位_左下肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db変形部位_左下肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db変形部位_左下肢.Location = New System.Drawing.Point(852, 455)
        Me.db変形部位_左下肢.Name = "db変形部位_左下肢"
        Me.db変形部位_左下肢.Size = New System.Drawing.Size(24, 20)
        Me.db変形部位_左下肢.TabIndex = 795
        Me.db変形部位_左下肢.Text = "0"
        Me.db変形部位_左下肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db変形部位_左下肢.Visible = False
        '
        'db変形部位_左上肢
        '
        Me.db変形部位_左上肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db変形部位_左上肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db変形部位_左上肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db変形部位_左上肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db変形部位_左上肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db変形部位_左上肢.Location = New System.Drawing.Point(827, 455)
        Me.db変形部位_左上肢.Name = "db変形部位_左上肢"
        Me.db変形部位_左上肢.Size = New System.Drawing.Size(24, 20)
        Me.db変形部位_左上肢.TabIndex = 794
        Me.db変形部位_左上肢.Text = "0"
        Me.db変形部位_左上肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db変形部位_左上肢.Visible = False
        '
        'db変形部位_右下肢
        '
        Me.db変形部位_右下肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db変形部位_右下肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db変形部位_右下肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db変形部位_右下肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db変形部位_右下肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db変形部位_右下肢.Location = New System.Drawing.Point(802, 455)
        Me.db変形部位_右下肢.Name = "db変形部位_右下肢"
        Me.db変形部位_右下肢.Size = New System.Drawing.Size(24, 20)
        Me.db変形部位_右下肢.TabIndex = 793
        Me.db変形部位_右下肢.Text = "0"
        Me.db変形部位_右下肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db変形部位_右下肢.Visible = False
        '
        'db変形部位_右上肢
        '
        Me.db変形部位_右上肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db変形部位_右上肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db変形部位_右上肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db変形部位_右上肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db変形部位_右上肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db変形部位_右上肢.Location = New System.Drawing.Point(777, 455)
        Me.db変形部位_右上肢.Name = "db変形部位_右上肢"
        Me.db変形部位_右上肢.Size = New System.Drawing.Size(24, 20)
        Me.db変形部位_右上肢.TabIndex = 792
        Me.db変形部位_右上肢.Text = "0"
        Me.db変形部位_右上肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db変形部位_右上肢.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(672, 440)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(78, 13)
        Me.Label49.TabIndex = 791
        Me.Label49.Text = "db施術部位2"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label49.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(679, 418)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(71, 13)
        Me.Label20.TabIndex = 790
        Me.Label20.Text = "db施術部位"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label20.Visible = False
        '
        'db施術部位2_左下肢
        '
        Me.db施術部位2_左下肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位2_左下肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位2_左下肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位2_左下肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位2_左下肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位2_左下肢.Location = New System.Drawing.Point(852, 434)
        Me.db施術部位2_左下肢.Name = "db施術部位2_左下肢"
        Me.db施術部位2_左下肢.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位2_左下肢.TabIndex = 789
        Me.db施術部位2_左下肢.Text = "0"
        Me.db施術部位2_左下肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位2_左下肢.Visible = False
        '
        'db施術部位2_左上肢
        '
        Me.db施術部位2_左上肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位2_左上肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位2_左上肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位2_左上肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位2_左上肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位2_左上肢.Location = New System.Drawing.Point(827, 434)
        Me.db施術部位2_左上肢.Name = "db施術部位2_左上肢"
        Me.db施術部位2_左上肢.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位2_左上肢.TabIndex = 788
        Me.db施術部位2_左上肢.Text = "0"
        Me.db施術部位2_左上肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位2_左上肢.Visible = False
        '
        'db施術部位2_右下肢
        '
        Me.db施術部位2_右下肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位2_右下肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位2_右下肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位2_右下肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位2_右下肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位2_右下肢.Location = New System.Drawing.Point(802, 434)
        Me.db施術部位2_右下肢.Name = "db施術部位2_右下肢"
        Me.db施術部位2_右下肢.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位2_右下肢.TabIndex = 787
        Me.db施術部位2_右下肢.Text = "0"
        Me.db施術部位2_右下肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位2_右下肢.Visible = False
        '
        'db施術部位2_右上肢
        '
        Me.db施術部位2_右上肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位2_右上肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位2_右上肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位2_右上肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位2_右上肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位2_右上肢.Location = New System.Drawing.Point(777, 434)
        Me.db施術部位2_右上肢.Name = "db施術部位2_右上肢"
        Me.db施術部位2_右上肢.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位2_右上肢.TabIndex = 786
        Me.db施術部位2_右上肢.Text = "0"
        Me.db施術部位2_右上肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位2_右上肢.Visible = False
        '
        'db施術部位2_躰幹
        '
        Me.db施術部位2_躰幹.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位2_躰幹.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位2_躰幹.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位2_躰幹.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位2_躰幹.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位2_躰幹.Location = New System.Drawing.Point(752, 434)
        Me.db施術部位2_躰幹.Name = "db施術部位2_躰幹"
        Me.db施術部位2_躰幹.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位2_躰幹.TabIndex = 785
        Me.db施術部位2_躰幹.Text = "0"
        Me.db施術部位2_躰幹.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位2_躰幹.Visible = False
        '
        'db施術部位_左下肢
        '
        Me.db施術部位_左下肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位_左下肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位_左下肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位_左下肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位_左下肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位_左下肢.Location = New System.Drawing.Point(852, 413)
        Me.db施術部位_左下肢.Name = "db施術部位_左下肢"
        Me.db施術部位_左下肢.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位_左下肢.TabIndex = 784
        Me.db施術部位_左下肢.Text = "0"
        Me.db施術部位_左下肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位_左下肢.Visible = False
        '
        'db施術部位_左上肢
        '
        Me.db施術部位_左上肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位_左上肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位_左上肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位_左上肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位_左上肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位_左上肢.Location = New System.Drawing.Point(827, 413)
        Me.db施術部位_左上肢.Name = "db施術部位_左上肢"
        Me.db施術部位_左上肢.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位_左上肢.TabIndex = 783
        Me.db施術部位_左上肢.Text = "0"
        Me.db施術部位_左上肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位_左上肢.Visible = False
        '
        'db施術部位_右下肢
        '
        Me.db施術部位_右下肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位_右下肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位_右下肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位_右下肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位_右下肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位_右下肢.Location = New System.Drawing.Point(802, 413)
        Me.db施術部位_右下肢.Name = "db施術部位_右下肢"
        Me.db施術部位_右下肢.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位_右下肢.TabIndex = 782
        Me.db施術部位_右下肢.Text = "0"
        Me.db施術部位_右下肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位_右下肢.Visible = False
        '
        'db施術部位_右上肢
        '
        Me.db施術部位_右上肢.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位_右上肢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位_右上肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位_右上肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位_右上肢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位_右上肢.Location = New System.Drawing.Point(777, 413)
        Me.db施術部位_右上肢.Name = "db施術部位_右上肢"
        Me.db施術部位_右上肢.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位_右上肢.TabIndex = 781
        Me.db施術部位_右上肢.Text = "0"
        Me.db施術部位_右上肢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位_右上肢.Visible = False
        '
        'db施術部位_躰幹
        '
        Me.db施術部位_躰幹.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.db施術部位_躰幹.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.db施術部位_躰幹.Cursor = System.Windows.Forms.Cursors.Default
        Me.db施術部位_躰幹.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.db施術部位_躰幹.ForeColor = System.Drawing.SystemColors.WindowText
        Me.db施術部位_躰幹.Location = New System.Drawing.Point(752, 413)
        Me.db施術部位_躰幹.Name = "db施術部位_躰幹"
        Me.db施術部位_躰幹.Size = New System.Drawing.Size(24, 20)
        Me.db施術部位_躰幹.TabIndex = 780
        Me.db施術部位_躰幹.Text = "0"
        Me.db施術部位_躰幹.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.db施術部位_躰幹.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox4.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox4.Location = New System.Drawing.Point(120, 330)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox4.Size = New System.Drawing.Size(36, 27)
        Me.CheckBox4.TabIndex = 800
        Me.CheckBox4.Text = "施"
        Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.UseVisualStyleBackColor = False
        Me.CheckBox4.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(85, 330)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(36, 27)
        Me.CheckBox2.TabIndex = 799
        Me.CheckBox2.Text = "施"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'KH施術なし
        '
        Me.KH施術なし.Appearance = System.Windows.Forms.Appearance.Button
        Me.KH施術なし.BackColor = System.Drawing.SystemColors.Control
        Me.KH施術なし.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH施術なし.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KH施術なし.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH施術なし.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KH施術なし.Location = New System.Drawing.Point(50, 330)
        Me.KH施術なし.Name = "KH施術なし"
        Me.KH施術なし.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH施術なし.Size = New System.Drawing.Size(36, 27)
        Me.KH施術なし.TabIndex = 798
        Me.KH施術なし.Text = "施"
        Me.KH施術なし.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KH施術なし.UseVisualStyleBackColor = False
        Me.KH施術なし.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Khaki
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(17, 327)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(140, 57)
        Me.Label14.TabIndex = 797
        Me.Label14.Text = "88" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※従事なしのとき"
        Me.Label14.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox5.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox5.Location = New System.Drawing.Point(104, 260)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox5.Size = New System.Drawing.Size(28, 27)
        Me.CheckBox5.TabIndex = 801
        Me.CheckBox5.Text = "施"
        Me.CheckBox5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.UseVisualStyleBackColor = False
        Me.CheckBox5.Visible = False
        '
        'HK訪問色4
        '
        Me.HK訪問色4.BackColor = System.Drawing.Color.DodgerBlue
        Me.HK訪問色4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HK訪問色4.Cursor = System.Windows.Forms.Cursors.Default
        Me.HK訪問色4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HK訪問色4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HK訪問色4.Location = New System.Drawing.Point(771, 352)
        Me.HK訪問色4.Name = "HK訪問色4"
        Me.HK訪問色4.Size = New System.Drawing.Size(68, 20)
        Me.HK訪問色4.TabIndex = 826
        Me.HK訪問色4.Text = "訪問色４"
        Me.HK訪問色4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HK訪問色4.Visible = False
        '
        'HK訪問色3
        '
        Me.HK訪問色3.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.HK訪問色3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HK訪問色3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HK訪問色3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HK訪問色3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HK訪問色3.Location = New System.Drawing.Point(771, 331)
        Me.HK訪問色3.Name = "HK訪問色3"
        Me.HK訪問色3.Size = New System.Drawing.Size(68, 20)
        Me.HK訪問色3.TabIndex = 825
        Me.HK訪問色3.Text = "訪問色３"
        Me.HK訪問色3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HK訪問色3.Visible = False
        '
        'HK訪問色2
        '
        Me.HK訪問色2.BackColor = System.Drawing.Color.DarkTurquoise
        Me.HK訪問色2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HK訪問色2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HK訪問色2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HK訪問色2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HK訪問色2.Location = New System.Drawing.Point(771, 310)
        Me.HK訪問色2.Name = "HK訪問色2"
        Me.HK訪問色2.Size = New System.Drawing.Size(68, 20)
        Me.HK訪問色2.TabIndex = 824
        Me.HK訪問色2.Text = "訪問色２"
        Me.HK訪問色2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HK訪問色2.Visible = False
        '
        'HK訪問色1
        '
        Me.HK訪問色1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HK訪問色1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HK訪問色1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HK訪問色1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HK訪問色1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HK訪問色1.Location = New System.Drawing.Point(771, 289)
        Me.HK訪問色1.Name = "HK訪問色1"
        Me.HK訪問色1.Size = New System.Drawing.Size(68, 20)
        Me.HK訪問色1.TabIndex = 823
        Me.HK訪問色1.Text = "訪問色１"
        Me.HK訪問色1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HK訪問色1.Visible = False
        '
        'dbまる福自己負担額
        '
        Me.dbまる福自己負担額.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbまる福自己負担額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dbまる福自己負担額.Cursor = System.Windows.Forms.Cursors.Default
        Me.dbまる福自己負担額.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dbまる福自己負担額.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dbまる福自己負担額.Location = New System.Drawing.Point(600, 511)
        Me.dbまる福自己負担額.Name = "dbまる福自己負担額"
        Me.dbまる福自己負担額.Size = New System.Drawing.Size(24, 20)
        Me.dbまる福自己負担額.TabIndex = 862
        Me.dbまる福自己負担額.Text = "0"
        Me.dbまる福自己負担額.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.dbまる福自己負担額.Visible = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(479, 514)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(120, 13)
        Me.Label47.TabIndex = 861
        Me.Label47.Text = "dbまる福自己負担額"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label47.Visible = False
        '
        'dbまる福自己負担
        '
        Me.dbまる福自己負担.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbまる福自己負担.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dbまる福自己負担.Cursor = System.Windows.Forms.Cursors.Default
        Me.dbまる福自己負担.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dbまる福自己負担.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dbまる福自己負担.Location = New System.Drawing.Point(600, 490)
        Me.dbまる福自己負担.Name = "dbまる福自己負担"
        Me.dbまる福自己負担.Size = New System.Drawing.Size(24, 20)
        Me.dbまる福自己負担.TabIndex = 860
        Me.dbまる福自己負担.Text = "0"
        Me.dbまる福自己負担.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.dbまる福自己負担.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(492, 493)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(107, 13)
        Me.Label46.TabIndex = 859
        Me.Label46.Text = "dbまる福自己負担"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label46.Visible = False
        '
        'dbまる福種別
        '
        Me.dbまる福種別.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dbまる福種別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dbまる福種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.dbまる福種別.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dbまる福種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dbまる福種別.Location = New System.Drawing.Point(600, 469)
        Me.dbまる福種別.Name = "dbまる福種別"
        Me.dbまる福種別.Size = New System.Drawing.Size(24, 20)
        Me.dbまる福種別.TabIndex = 858
        Me.dbまる福種別.Text = "0"
        Me.dbまる福種別.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.dbまる福種別.Visible = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label45.Location = New System.Drawing.Point(518, 472)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(81, 13)
        Me.Label45.TabIndex = 857
        Me.Label45.Text = "dbまる福種別"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label45.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(628, 513)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(97, 13)
        Me.Label17.TabIndex = 863
        Me.Label17.Text = "←音声版で使用"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label17.Visible = False
        '
        '施術カレンダー入力
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.dbまる福自己負担額)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.dbまる福自己負担)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.dbまる福種別)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.HK訪問色4)
        Me.Controls.Add(Me.HK訪問色3)
        Me.Controls.Add(Me.HK訪問色2)
        Me.Controls.Add(Me.HK訪問色1)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.KH施術なし)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.db変形部位_左下肢)
        Me.Controls.Add(Me.db変形部位_左上肢)
        Me.Controls.Add(Me.db変形部位_右下肢)
        Me.Controls.Add(Me.db変形部位_右上肢)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.db施術部位2_左下肢)
        Me.Controls.Add(Me.db施術部位2_左上肢)
        Me.Controls.Add(Me.db施術部位2_右下肢)
        Me.Controls.Add(Me.db施術部位2_右上肢)
        Me.Controls.Add(Me.db施術部位2_躰幹)
        Me.Controls.Add(Me.db施術部位_左下肢)
        Me.Controls.Add(Me.db施術部位_左上肢)
        Me.Controls.Add(Me.db施術部位_右下肢)
        Me.Controls.Add(Me.db施術部位_右上肢)
        Me.Controls.Add(Me.db施術部位_躰幹)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.KH前患家名)
        Me.Controls.Add(Me.KH訪問)
        Me.Controls.Add(Me.KH施術者番号)
        Me.Controls.Add(Me.施術FLG)
        Me.Controls.Add(Me.KH施術)
        Me.Controls.Add(Me.KH日)
        Me.Controls.Add(Me.db要加療日E)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.lbl_施術者番号)
        Me.Controls.Add(Me.lbl_施術者番号2)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.lbl_施術者番号1)
        Me.Controls.Add(Me.db交付料)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.経過所見)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lbl_経過所見説明)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.lbl_傷病名)
        Me.Controls.Add(Me.Btn_金額確認)
        Me.Controls.Add(Me.db傷病名他)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.db主要症状)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.db傷病名)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.db負担割合)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.db保険種別)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.db電気光線器具)
        Me.Controls.Add(Me.db電気温灸器)
        Me.Controls.Add(Me.db電気針)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.db要加療日S)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.db初療日)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.db鍼灸)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.db変肢数)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.db温罨)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.db往療)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.Btn_連続発行)
        Me.Controls.Add(Me.Btn_ESC)
        Me.Controls.Add(Me.Btn_保存)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Btn_検索)
        Me.Controls.Add(Me.患者ID)
        Me.Controls.Add(Me.Btn_拡大表示)
        Me.Controls.Add(Me.dbマ部位数2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.dbマ部位数1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.画面制御FLG)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.db施術別)
        Me.Controls.Add(Me._Label_42)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbl_往療日数)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lbl_施術日数)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.提出回数)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Btn_リセット)
        Me.Controls.Add(Me.lbl_経過所見)
        Me.Controls.Add(Me._Label_21)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_曜日)
        Me.Controls.Add(Me.Chk_返戻会)
        Me.Controls.Add(Me.集計月度)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.転帰)
        Me.Controls.Add(Me._Label_31)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Chk_施術終了)
        Me.Controls.Add(Me.Chk_初検料)
        Me.Controls.Add(Me.Chk_返戻保)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.DataGridView)
        Me.KeyPreview = True
        Me.Name = "施術カレンダー入力"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "施術カレンダー入力"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
