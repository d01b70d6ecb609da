Partial Class 傷病シート
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(傷病シート))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.発病日 = New System.Windows.Forms.TextBox()
        Me.発病月 = New System.Windows.Forms.TextBox()
        Me.発病年 = New System.Windows.Forms.TextBox()
        Me.発病年号 = New System.Windows.Forms.ComboBox()
        Me._Label_5 = New System.Windows.Forms.Label()
        Me._Label_11 = New System.Windows.Forms.Label()
        Me._Label_12 = New System.Windows.Forms.Label()
        Me._Label_13 = New System.Windows.Forms.Label()
        Me.初療日 = New System.Windows.Forms.TextBox()
        Me.初療月 = New System.Windows.Forms.TextBox()
        Me.初療年 = New System.Windows.Forms.TextBox()
        Me.初療年号 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.傷病名 = New System.Windows.Forms.ComboBox()
        Me.lbl_往療理由 = New System.Windows.Forms.Label()
        Me.傷病名その他 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.傷病名付記 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.主要症状 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.発病の原因 = New System.Windows.Forms.TextBox()
        Me.lbl_レセプト摘要 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.業務上外 = New System.Windows.Forms.ComboBox()
        Me._Label_69 = New System.Windows.Forms.Label()
        Me._Label_68 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.既往症 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.症状 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.経過等1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.施術録備考 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.同意病院名 = New System.Windows.Forms.TextBox()
        Me.同意住所 = New System.Windows.Forms.TextBox()
        Me.同意フリガナ = New System.Windows.Forms.TextBox()
        Me.同意医師名 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.同意日 = New System.Windows.Forms.TextBox()
        Me.同意月 = New System.Windows.Forms.TextBox()
        Me.同意年 = New System.Windows.Forms.TextBox()
        Me.同意年号 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.同意自日 = New System.Windows.Forms.TextBox()
        Me.同意自月 = New System.Windows.Forms.TextBox()
        Me.同意自年 = New System.Windows.Forms.TextBox()
        Me.同意自年号 = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.同意至日 = New System.Windows.Forms.TextBox()
        Me.同意至月 = New System.Windows.Forms.TextBox()
        Me.同意至年 = New System.Windows.Forms.TextBox()
        Me.同意至年号 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Opt_その他 = New System.Windows.Forms.RadioButton()
        Me.Opt_同意書 = New System.Windows.Forms.RadioButton()
        Me.Opt_診断書 = New System.Windows.Forms.RadioButton()
        Me.Btn_同意検索 = New System.Windows.Forms.Button()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術別 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.経過等2 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Chk_同意期間指定 = New System.Windows.Forms.CheckBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lbl_状態記入書 = New System.Windows.Forms.Label()
        Me.状態_必要な理由 = New System.Windows.Forms.TextBox()
        Me.レセプト摘要 = New System.Windows.Forms.TextBox()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.状態_評価日 = New System.Windows.Forms.TextBox()
        Me.状態_評価月 = New System.Windows.Forms.TextBox()
        Me.状態_評価年 = New System.Windows.Forms.TextBox()
        Me.状態_評価年号 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.状態_症状その他 = New System.Windows.Forms.TextBox()
        Me.状態_立位 = New System.Windows.Forms.ComboBox()
        Me.状態_立ち上がり = New System.Windows.Forms.ComboBox()
        Me.状態_座位 = New System.Windows.Forms.ComboBox()
        Me.状態_起き上がり = New System.Windows.Forms.ComboBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.状態_chk_関節拘縮 = New System.Windows.Forms.CheckBox()
        Me.状態_chk_筋麻痺 = New System.Windows.Forms.CheckBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.状態_寝返り = New System.Windows.Forms.ComboBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lbl_改善や変化補足 = New System.Windows.Forms.Label()
        Me.状態_Opt_評価有り = New System.Windows.Forms.RadioButton()
        Me.状態_Opt_評価無し = New System.Windows.Forms.RadioButton()
        Me.lbl_前月の評価 = New System.Windows.Forms.Label()
        Me.状態_改善変化 = New System.Windows.Forms.ComboBox()
        Me.lbl_改善や変化 = New System.Windows.Forms.Label()
        Me.Panelマッサージ = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel鍼灸 = New System.Windows.Forms.Panel()
        Me.状態_痛みの強さ = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Panel前月の評価 = New System.Windows.Forms.Panel()
        Me.業務上その他 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ToolStrip見出.SuspendLayout()
        Me.Panelマッサージ.SuspendLayout()
        Me.Panel鍼灸.SuspendLayout()
        Me.Panel前月の評価.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(17, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(90, 26)
        Me.Label2.TabIndex = 332
        Me.Label2.Text = "患者名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(17, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(90, 26)
        Me.Label1.TabIndex = 331
        Me.Label1.Text = "患者ID"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID
        '
        Me.lbl_患者ID.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID.Location = New System.Drawing.Point(108, 50)
        Me.lbl_患者ID.Name = "lbl_患者ID"
        Me.lbl_患者ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者ID.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID.TabIndex = 422
        Me.lbl_患者ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者名
        '
        Me.lbl_患者名.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名.Location = New System.Drawing.Point(108, 77)
        Me.lbl_患者名.Name = "lbl_患者名"
        Me.lbl_患者名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者名.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名.TabIndex = 423
        Me.lbl_患者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_保険種別
        '
        Me.lbl_保険種別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_保険種別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_保険種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_保険種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_保険種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_保険種別.Location = New System.Drawing.Point(260, 50)
        Me.lbl_保険種別.Name = "lbl_保険種別"
        Me.lbl_保険種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_保険種別.Size = New System.Drawing.Size(183, 26)
        Me.lbl_保険種別.TabIndex = 424
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(169, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(90, 26)
        Me.Label3.TabIndex = 425
        Me.Label3.Text = "保険種別"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '発病日
        '
        Me.発病日.AcceptsReturn = True
        Me.発病日.BackColor = System.Drawing.SystemColors.Window
        Me.発病日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.発病日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.発病日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.発病日.Location = New System.Drawing.Point(352, 113)
        Me.発病日.MaxLength = 0
        Me.発病日.Name = "発病日"
        Me.発病日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病日.Size = New System.Drawing.Size(43, 27)
        Me.発病日.TabIndex = 3
        Me.発病日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '発病月
        '
        Me.発病月.AcceptsReturn = True
        Me.発病月.BackColor = System.Drawing.SystemColors.Window
        Me.発病月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.発病月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.発病月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病月.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.発病月.Location = New System.Drawing.Point(281, 113)
        Me.発病月.MaxLength = 0
        Me.発病月.Name = "発病月"
        Me.発病月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病月.Size = New System.Drawing.Size(43, 27)
        Me.発病月.TabIndex = 2
        Me.発病月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '発病年
        '
        Me.発病年.AcceptsReturn = True
        Me.発病年.BackColor = System.Drawing.SystemColors.Window
        Me.発病年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.発病年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.発病年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病年.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.発病年.Location = New System.Drawing.Point(210, 113)
        Me.発病年.MaxLength = 0
        Me.発病年.Name = "発病年"
        Me.発病年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病年.Size = New System.Drawing.Size(43, 27)
        Me.発病年.TabIndex = 1
        Me.発病年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '発病年号
        '
        Me.発病年号.BackColor = System.Drawing.SystemColors.Window
        Me.発病年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.発病年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.発病年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病年号.Items.AddRange(New Object() {"不明", "不詳"})
        Me.発病年号.Location = New System.Drawing.Point(142, 113)
        Me.発病年号.Name = "発病年号"
        Me.発病年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病年号.Size = New System.Drawing.Size(67, 27)
        Me.発病年号.TabIndex = 0
        '
        '_Label_5
        '
        Me._Label_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_5.ForeColor = System.Drawing.Color.White
        Me._Label_5.Location = New System.Drawing.Point(17, 113)
        Me._Label_5.Name = "_Label_5"
        Me._Label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_5.Size = New System.Drawing.Size(124, 27)
        Me._Label_5.TabIndex = 430
        Me._Label_5.Text = "発病年月日"
        Me._Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label_11
        '
        Me._Label_11.AutoSize = True
        Me._Label_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_11.Location = New System.Drawing.Point(255, 120)
        Me._Label_11.Name = "_Label_11"
        Me._Label_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_11.Size = New System.Drawing.Size(24, 16)
        Me._Label_11.TabIndex = 431
        Me._Label_11.Text = "年"
        '
        '_Label_12
        '
        Me._Label_12.AutoSize = True
        Me._Label_12.BackColor = System.Drawing.SystemColors.Control
        Me._Label_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_12.Location = New System.Drawing.Point(326, 120)
        Me._Label_12.Name = "_Label_12"
        Me._Label_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_12.Size = New System.Drawing.Size(24, 16)
        Me._Label_12.TabIndex = 432
        Me._Label_12.Text = "月"
        '
        '_Label_13
        '
        Me._Label_13.AutoSize = True
        Me._Label_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_13.Location = New System.Drawing.Point(397, 120)
        Me._Label_13.Name = "_Label_13"
        Me._Label_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_13.Size = New System.Drawing.Size(24, 16)
        Me._Label_13.TabIndex = 433
        Me._Label_13.Text = "日"
        '
        '初療日
        '
        Me.初療日.AcceptsReturn = True
        Me.初療日.BackColor = System.Drawing.SystemColors.Window
        Me.初療日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.初療日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.初療日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.初療日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.初療日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.初療日.Location = New System.Drawing.Point(352, 141)
        Me.初療日.MaxLength = 2
        Me.初療日.Name = "初療日"
        Me.初療日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.初療日.Size = New System.Drawing.Size(43, 27)
        Me.初療日.TabIndex = 7
        Me.初療日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '初療月
        '
        Me.初療月.AcceptsReturn = True
        Me.初療月.BackColor = System.Drawing.SystemColors.Window
        Me.初療月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.初療月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.初療月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.初療月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.初療月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.初療月.Location = New System.Drawing.Point(281, 141)
        Me.初療月.MaxLength = 2
        Me.初療月.Name = "初療月"
        Me.初療月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.初療月.Size = New System.Drawing.Size(43, 27)
        Me.初療月.TabIndex = 6
        Me.初療月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '初療年
        '
        Me.初療年.AcceptsReturn = True
        Me.初療年.BackColor = System.Drawing.SystemColors.Window
        Me.初療年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.初療年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.初療年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.初療年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.初療年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.初療年.Location = New System.Drawing.Point(210, 141)
        Me.初療年.MaxLength = 2
        Me.初療年.Name = "初療年"
        Me.初療年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.初療年.Size = New System.Drawing.Size(43, 27)
        Me.初療年.TabIndex = 5
        Me.初療年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '初療年号
        '
        Me.初療年号.BackColor = System.Drawing.SystemColors.Window
        Me.初療年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.初療年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.初療年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.初療年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.初療年号.Location = New System.Drawing.Point(142, 141)
        Me.初療年号.Name = "初療年号"
        Me.初療年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.初療年号.Size = New System.Drawing.Size(67, 27)
        Me.初療年号.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(124, 27)
        Me.Label4.TabIndex = 438
        Me.Label4.Text = "初療年月日"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(255, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 439
        Me.Label5.Text = "年"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(326, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(24, 16)
        Me.Label6.TabIndex = 440
        Me.Label6.Text = "月"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(397, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 441
        Me.Label7.Text = "日"
        '
        '傷病名
        '
        Me.傷病名.BackColor = System.Drawing.SystemColors.Window
        Me.傷病名.Cursor = System.Windows.Forms.Cursors.Default
        Me.傷病名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.傷病名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.傷病名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.傷病名.Location = New System.Drawing.Point(142, 177)
        Me.傷病名.Name = "傷病名"
        Me.傷病名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.傷病名.Size = New System.Drawing.Size(375, 27)
        Me.傷病名.TabIndex = 8
        '
        'lbl_往療理由
        '
        Me.lbl_往療理由.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_往療理由.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_往療理由.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_往療理由.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_往療理由.ForeColor = System.Drawing.Color.White
        Me.lbl_往療理由.Location = New System.Drawing.Point(17, 177)
        Me.lbl_往療理由.Name = "lbl_往療理由"
        Me.lbl_往療理由.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_往療理由.Size = New System.Drawing.Size(124, 27)
        Me.lbl_往療理由.TabIndex = 443
        Me.lbl_往療理由.Text = "傷病名"
        Me.lbl_往療理由.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '傷病名その他
        '
        Me.傷病名その他.AcceptsReturn = True
        Me.傷病名その他.BackColor = System.Drawing.SystemColors.Window
        Me.傷病名その他.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.傷病名その他.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.傷病名その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.傷病名その他.ForeColor = System.Drawing.SystemColors.WindowText
        Me.傷病名その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.傷病名その他.Location = New System.Drawing.Point(142, 205)
        Me.傷病名その他.MaxLength = 0
        Me.傷病名その他.Name = "傷病名その他"
        Me.傷病名その他.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.傷病名その他.Size = New System.Drawing.Size(304, 26)
        Me.傷病名その他.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(17, 205)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(124, 26)
        Me.Label8.TabIndex = 445
        Me.Label8.Text = "その他"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(421, 148)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(58, 26)
        Me.Label9.TabIndex = 446
        Me.Label9.Text = "付記×"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Visible = False
        '
        '傷病名付記
        '
        Me.傷病名付記.AcceptsReturn = True
        Me.傷病名付記.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.傷病名付記.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.傷病名付記.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.傷病名付記.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.傷病名付記.ForeColor = System.Drawing.SystemColors.WindowText
        Me.傷病名付記.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.傷病名付記.Location = New System.Drawing.Point(480, 148)
        Me.傷病名付記.MaxLength = 0
        Me.傷病名付記.Name = "傷病名付記"
        Me.傷病名付記.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.傷病名付記.Size = New System.Drawing.Size(40, 26)
        Me.傷病名付記.TabIndex = 10
        Me.傷病名付記.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(46, 242)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(95, 43)
        Me.Label10.TabIndex = 449
        Me.Label10.Text = "主要症状"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '主要症状
        '
        Me.主要症状.AcceptsReturn = True
        Me.主要症状.BackColor = System.Drawing.SystemColors.Window
        Me.主要症状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.主要症状.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.主要症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.主要症状.ForeColor = System.Drawing.SystemColors.WindowText
        Me.主要症状.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.主要症状.Location = New System.Drawing.Point(142, 242)
        Me.主要症状.MaxLength = 0
        Me.主要症状.Multiline = True
        Me.主要症状.Name = "主要症状"
        Me.主要症状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.主要症状.Size = New System.Drawing.Size(375, 43)
        Me.主要症状.TabIndex = 10
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(46, 314)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(95, 43)
        Me.Label11.TabIndex = 451
        Me.Label11.Text = "発病の原因" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その経過"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '発病の原因
        '
        Me.発病の原因.AcceptsReturn = True
        Me.発病の原因.BackColor = System.Drawing.SystemColors.Window
        Me.発病の原因.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.発病の原因.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.発病の原因.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病の原因.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病の原因.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.発病の原因.Location = New System.Drawing.Point(142, 314)
        Me.発病の原因.MaxLength = 0
        Me.発病の原因.Multiline = True
        Me.発病の原因.Name = "発病の原因"
        Me.発病の原因.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病の原因.Size = New System.Drawing.Size(375, 43)
        Me.発病の原因.TabIndex = 13
        '
        'lbl_レセプト摘要
        '
        Me.lbl_レセプト摘要.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_レセプト摘要.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_レセプト摘要.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_レセプト摘要.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_レセプト摘要.ForeColor = System.Drawing.Color.White
        Me.lbl_レセプト摘要.Location = New System.Drawing.Point(46, 358)
        Me.lbl_レセプト摘要.Name = "lbl_レセプト摘要"
        Me.lbl_レセプト摘要.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_レセプト摘要.Size = New System.Drawing.Size(95, 102)
        Me.lbl_レセプト摘要.TabIndex = 453
        Me.lbl_レセプト摘要.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "レセプト摘要"
        Me.lbl_レセプト摘要.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(46, 286)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(95, 27)
        Me.Label13.TabIndex = 454
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '業務上外
        '
        Me.業務上外.BackColor = System.Drawing.SystemColors.Window
        Me.業務上外.Cursor = System.Windows.Forms.Cursors.Default
        Me.業務上外.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.業務上外.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.業務上外.ForeColor = System.Drawing.SystemColors.WindowText
        Me.業務上外.Items.AddRange(New Object() {"その他", "業務上", "第三者行為"})
        Me.業務上外.Location = New System.Drawing.Point(142, 286)
        Me.業務上外.Name = "業務上外"
        Me.業務上外.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.業務上外.Size = New System.Drawing.Size(147, 27)
        Me.業務上外.TabIndex = 11
        '
        '_Label_69
        '
        Me._Label_69.AutoSize = True
        Me._Label_69.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_69.ForeColor = System.Drawing.Color.White
        Me._Label_69.Location = New System.Drawing.Point(56, 300)
        Me._Label_69.Name = "_Label_69"
        Me._Label_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_69.Size = New System.Drawing.Size(77, 12)
        Me._Label_69.TabIndex = 457
        Me._Label_69.Text = "第三者の有無"
        Me._Label_69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label_68
        '
        Me._Label_68.AutoSize = True
        Me._Label_68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_68.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_68.ForeColor = System.Drawing.Color.White
        Me._Label_68.Location = New System.Drawing.Point(66, 287)
        Me._Label_68.Name = "_Label_68"
        Me._Label_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_68.Size = New System.Drawing.Size(59, 12)
        Me._Label_68.TabIndex = 456
        Me._Label_68.Text = "業務上・外"
        Me._Label_68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(17, 242)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(28, 218)
        Me.Label14.TabIndex = 458
        Me.Label14.Text = "レ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "セ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "プ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ト"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(46, 471)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(95, 43)
        Me.Label15.TabIndex = 460
        Me.Label15.Text = "既往症"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '既往症
        '
        Me.既往症.AcceptsReturn = True
        Me.既往症.BackColor = System.Drawing.SystemColors.Window
        Me.既往症.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.既往症.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.既往症.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.既往症.ForeColor = System.Drawing.SystemColors.WindowText
        Me.既往症.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.既往症.Location = New System.Drawing.Point(142, 471)
        Me.既往症.MaxLength = 0
        Me.既往症.Multiline = True
        Me.既往症.Name = "既往症"
        Me.既往症.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.既往症.Size = New System.Drawing.Size(375, 43)
        Me.既往症.TabIndex = 15
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(46, 515)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(95, 43)
        Me.Label16.TabIndex = 462
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '症状
        '
        Me.症状.AcceptsReturn = True
        Me.症状.BackColor = System.Drawing.SystemColors.Window
        Me.症状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.症状.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.症状.ForeColor = System.Drawing.SystemColors.WindowText
        Me.症状.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.症状.Location = New System.Drawing.Point(142, 515)
        Me.症状.MaxLength = 0
        Me.症状.Multiline = True
        Me.症状.Name = "症状"
        Me.症状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.症状.Size = New System.Drawing.Size(375, 43)
        Me.症状.TabIndex = 16
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(46, 559)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(95, 85)
        Me.Label17.TabIndex = 464
        Me.Label17.Text = "経過等"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '経過等1
        '
        Me.経過等1.AcceptsReturn = True
        Me.経過等1.BackColor = System.Drawing.SystemColors.Window
        Me.経過等1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.経過等1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.経過等1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.経過等1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.経過等1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.経過等1.Location = New System.Drawing.Point(142, 559)
        Me.経過等1.MaxLength = 0
        Me.経過等1.Multiline = True
        Me.経過等1.Name = "経過等1"
        Me.経過等1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.経過等1.Size = New System.Drawing.Size(375, 43)
        Me.経過等1.TabIndex = 17
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(46, 645)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(95, 43)
        Me.Label18.TabIndex = 465
        Me.Label18.Text = "施術録備考"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術録備考
        '
        Me.施術録備考.AcceptsReturn = True
        Me.施術録備考.BackColor = System.Drawing.SystemColors.Window
        Me.施術録備考.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術録備考.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術録備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術録備考.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術録備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術録備考.Location = New System.Drawing.Point(142, 645)
        Me.施術録備考.MaxLength = 0
        Me.施術録備考.Multiline = True
        Me.施術録備考.Name = "施術録備考"
        Me.施術録備考.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術録備考.Size = New System.Drawing.Size(375, 43)
        Me.施術録備考.TabIndex = 19
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(17, 471)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(28, 217)
        Me.Label19.TabIndex = 467
        Me.Label19.Text = "施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "録"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(529, 105)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(121, 27)
        Me.Label20.TabIndex = 472
        Me.Label20.Text = "同意書区分"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '同意病院名
        '
        Me.同意病院名.AcceptsReturn = True
        Me.同意病院名.BackColor = System.Drawing.SystemColors.Window
        Me.同意病院名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意病院名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意病院名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意病院名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意病院名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.同意病院名.Location = New System.Drawing.Point(651, 190)
        Me.同意病院名.MaxLength = 0
        Me.同意病院名.Multiline = True
        Me.同意病院名.Name = "同意病院名"
        Me.同意病院名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意病院名.Size = New System.Drawing.Size(324, 41)
        Me.同意病院名.TabIndex = 26
        '
        '同意住所
        '
        Me.同意住所.AcceptsReturn = True
        Me.同意住所.BackColor = System.Drawing.SystemColors.Window
        Me.同意住所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意住所.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意住所.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.同意住所.Location = New System.Drawing.Point(651, 232)
        Me.同意住所.MaxLength = 0
        Me.同意住所.Multiline = True
        Me.同意住所.Name = "同意住所"
        Me.同意住所.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意住所.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.同意住所.Size = New System.Drawing.Size(341, 43)
        Me.同意住所.TabIndex = 27
        '
        '同意フリガナ
        '
        Me.同意フリガナ.AcceptsReturn = True
        Me.同意フリガナ.BackColor = System.Drawing.SystemColors.Window
        Me.同意フリガナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意フリガナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意フリガナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意フリガナ.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.同意フリガナ.Location = New System.Drawing.Point(651, 163)
        Me.同意フリガナ.MaxLength = 0
        Me.同意フリガナ.Name = "同意フリガナ"
        Me.同意フリガナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意フリガナ.Size = New System.Drawing.Size(207, 26)
        Me.同意フリガナ.TabIndex = 25
        '
        '同意医師名
        '
        Me.同意医師名.AcceptsReturn = True
        Me.同意医師名.BackColor = System.Drawing.SystemColors.Window
        Me.同意医師名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意医師名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意医師名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意医師名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意医師名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.同意医師名.Location = New System.Drawing.Point(651, 136)
        Me.同意医師名.MaxLength = 0
        Me.同意医師名.Name = "同意医師名"
        Me.同意医師名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意医師名.Size = New System.Drawing.Size(207, 26)
        Me.同意医師名.TabIndex = 23
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(558, 190)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(92, 41)
        Me.Label21.TabIndex = 482
        Me.Label21.Text = "病院名"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(558, 232)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(92, 43)
        Me.Label22.TabIndex = 481
        Me.Label22.Text = "住所"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(558, 163)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(92, 26)
        Me.Label24.TabIndex = 479
        Me.Label24.Text = "フリガナ"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(558, 136)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(92, 26)
        Me.Label25.TabIndex = 478
        Me.Label25.Text = "医師名"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(529, 136)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(28, 139)
        Me.Label26.TabIndex = 483
        Me.Label26.Text = "同" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '同意日
        '
        Me.同意日.AcceptsReturn = True
        Me.同意日.BackColor = System.Drawing.SystemColors.Window
        Me.同意日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意日.Location = New System.Drawing.Point(861, 279)
        Me.同意日.MaxLength = 2
        Me.同意日.Name = "同意日"
        Me.同意日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意日.Size = New System.Drawing.Size(40, 27)
        Me.同意日.TabIndex = 31
        Me.同意日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意月
        '
        Me.同意月.AcceptsReturn = True
        Me.同意月.BackColor = System.Drawing.SystemColors.Window
        Me.同意月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意月.Location = New System.Drawing.Point(790, 279)
        Me.同意月.MaxLength = 2
        Me.同意月.Name = "同意月"
        Me.同意月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意月.Size = New System.Drawing.Size(40, 27)
        Me.同意月.TabIndex = 30
        Me.同意月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意年
        '
        Me.同意年.AcceptsReturn = True
        Me.同意年.BackColor = System.Drawing.SystemColors.Window
        Me.同意年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意年.Location = New System.Drawing.Point(719, 279)
        Me.同意年.MaxLength = 2
        Me.同意年.Name = "同意年"
        Me.同意年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意年.Size = New System.Drawing.Size(40, 27)
        Me.同意年.TabIndex = 29
        Me.同意年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意年号
        '
        Me.同意年号.BackColor = System.Drawing.SystemColors.Window
        Me.同意年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.同意年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.同意年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意年号.Location = New System.Drawing.Point(651, 279)
        Me.同意年号.Name = "同意年号"
        Me.同意年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意年号.Size = New System.Drawing.Size(67, 27)
        Me.同意年号.TabIndex = 28
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(762, 287)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(24, 16)
        Me.Label27.TabIndex = 488
        Me.Label27.Text = "年"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(833, 287)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(24, 16)
        Me.Label28.TabIndex = 489
        Me.Label28.Text = "月"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(904, 287)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(24, 16)
        Me.Label29.TabIndex = 490
        Me.Label29.Text = "日"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(529, 279)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(121, 27)
        Me.Label30.TabIndex = 491
        Me.Label30.Text = "同意年月日"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(529, 307)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(121, 54)
        Me.Label31.TabIndex = 499
        Me.Label31.Text = " 要加療期間"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '同意自日
        '
        Me.同意自日.AcceptsReturn = True
        Me.同意自日.BackColor = System.Drawing.SystemColors.Window
        Me.同意自日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意自日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意自日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意自日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意自日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意自日.Location = New System.Drawing.Point(861, 307)
        Me.同意自日.MaxLength = 2
        Me.同意自日.Name = "同意自日"
        Me.同意自日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意自日.Size = New System.Drawing.Size(40, 27)
        Me.同意自日.TabIndex = 35
        Me.同意自日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意自月
        '
        Me.同意自月.AcceptsReturn = True
        Me.同意自月.BackColor = System.Drawing.SystemColors.Window
        Me.同意自月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意自月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意自月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意自月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意自月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意自月.Location = New System.Drawing.Point(790, 307)
        Me.同意自月.MaxLength = 2
        Me.同意自月.Name = "同意自月"
        Me.同意自月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意自月.Size = New System.Drawing.Size(40, 27)
        Me.同意自月.TabIndex = 34
        Me.同意自月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意自年
        '
        Me.同意自年.AcceptsReturn = True
        Me.同意自年.BackColor = System.Drawing.SystemColors.Window
        Me.同意自年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意自年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意自年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意自年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意自年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意自年.Location = New System.Drawing.Point(719, 307)
        Me.同意自年.MaxLength = 2
        Me.同意自年.Name = "同意自年"
        Me.同意自年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意自年.Size = New System.Drawing.Size(40, 27)
        Me.同意自年.TabIndex = 33
        Me.同意自年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意自年号
        '
        Me.同意自年号.BackColor = System.Drawing.SystemColors.Window
        Me.同意自年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.同意自年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.同意自年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意自年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意自年号.Location = New System.Drawing.Point(651, 307)
        Me.同意自年号.Name = "同意自年号"
        Me.同意自年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意自年号.Size = New System.Drawing.Size(67, 27)
        Me.同意自年号.TabIndex = 32
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(762, 315)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(24, 16)
        Me.Label32.TabIndex = 496
        Me.Label32.Text = "年"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(833, 315)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(24, 16)
        Me.Label33.TabIndex = 497
        Me.Label33.Text = "月"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(904, 315)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(24, 16)
        Me.Label34.TabIndex = 498
        Me.Label34.Text = "日"
        '
        '同意至日
        '
        Me.同意至日.AcceptsReturn = True
        Me.同意至日.BackColor = System.Drawing.SystemColors.Window
        Me.同意至日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意至日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意至日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意至日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意至日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意至日.Location = New System.Drawing.Point(861, 335)
        Me.同意至日.MaxLength = 2
        Me.同意至日.Name = "同意至日"
        Me.同意至日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意至日.Size = New System.Drawing.Size(40, 27)
        Me.同意至日.TabIndex = 39
        Me.同意至日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意至月
        '
        Me.同意至月.AcceptsReturn = True
        Me.同意至月.BackColor = System.Drawing.SystemColors.Window
        Me.同意至月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意至月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意至月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意至月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意至月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意至月.Location = New System.Drawing.Point(790, 335)
        Me.同意至月.MaxLength = 2
        Me.同意至月.Name = "同意至月"
        Me.同意至月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意至月.Size = New System.Drawing.Size(40, 27)
        Me.同意至月.TabIndex = 38
        Me.同意至月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意至年
        '
        Me.同意至年.AcceptsReturn = True
        Me.同意至年.BackColor = System.Drawing.SystemColors.Window
        Me.同意至年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意至年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意至年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意至年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意至年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意至年.Location = New System.Drawing.Point(719, 335)
        Me.同意至年.MaxLength = 2
        Me.同意至年.Name = "同意至年"
        Me.同意至年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意至年.Size = New System.Drawing.Size(40, 27)
        Me.同意至年.TabIndex = 37
        Me.同意至年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意至年号
        '
        Me.同意至年号.BackColor = System.Drawing.SystemColors.Window
        Me.同意至年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.同意至年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.同意至年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意至年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意至年号.Location = New System.Drawing.Point(651, 335)
        Me.同意至年号.Name = "同意至年号"
        Me.同意至年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意至年号.Size = New System.Drawing.Size(67, 27)
        Me.同意至年号.TabIndex = 36
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(762, 343)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(24, 16)
        Me.Label35.TabIndex = 504
        Me.Label35.Text = "年"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(833, 343)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(24, 16)
        Me.Label36.TabIndex = 505
        Me.Label36.Text = "月"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(904, 343)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(24, 16)
        Me.Label37.TabIndex = 506
        Me.Label37.Text = "日"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(622, 312)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(24, 16)
        Me.Label38.TabIndex = 507
        Me.Label38.Text = "自"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(622, 340)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 508
        Me.Label39.Text = "至"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Opt_その他
        '
        Me.Opt_その他.AutoSize = True
        Me.Opt_その他.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_その他.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_その他.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_その他.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_その他.Location = New System.Drawing.Point(841, 108)
        Me.Opt_その他.Name = "Opt_その他"
        Me.Opt_その他.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_その他.Size = New System.Drawing.Size(76, 21)
        Me.Opt_その他.TabIndex = 22
        Me.Opt_その他.Text = "その他"
        Me.Opt_その他.UseVisualStyleBackColor = False
        '
        'Opt_同意書
        '
        Me.Opt_同意書.AutoSize = True
        Me.Opt_同意書.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_同意書.Checked = True
        Me.Opt_同意書.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_同意書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_同意書.ForeColor = System.Drawing.Color.MediumBlue
        Me.Opt_同意書.Location = New System.Drawing.Point(659, 108)
        Me.Opt_同意書.Name = "Opt_同意書"
        Me.Opt_同意書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_同意書.Size = New System.Drawing.Size(77, 21)
        Me.Opt_同意書.TabIndex = 20
        Me.Opt_同意書.TabStop = True
        Me.Opt_同意書.Text = "同意書"
        Me.Opt_同意書.UseVisualStyleBackColor = False
        '
        'Opt_診断書
        '
        Me.Opt_診断書.AutoSize = True
        Me.Opt_診断書.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_診断書.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_診断書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_診断書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_診断書.Location = New System.Drawing.Point(750, 108)
        Me.Opt_診断書.Name = "Opt_診断書"
        Me.Opt_診断書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_診断書.Size = New System.Drawing.Size(77, 21)
        Me.Opt_診断書.TabIndex = 21
        Me.Opt_診断書.Text = "診断書"
        Me.Opt_診断書.UseVisualStyleBackColor = False
        '
        'Btn_同意検索
        '
        Me.Btn_同意検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_同意検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_同意検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_同意検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_同意検索.Image = CType(resources.GetObject("Btn_同意検索.Image"), System.Drawing.Image)
        Me.Btn_同意検索.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_同意検索.Location = New System.Drawing.Point(866, 135)
        Me.Btn_同意検索.Name = "Btn_同意検索"
        Me.Btn_同意検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_同意検索.Size = New System.Drawing.Size(109, 37)
        Me.Btn_同意検索.TabIndex = 24
        Me.Btn_同意検索.TabStop = False
        Me.Btn_同意検索.Text = "検索 （F1）"
        Me.Btn_同意検索.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_同意検索.UseVisualStyleBackColor = False
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.lbl_施術者名})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 56
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(143, 37)
        Me.ToolStripLabel1.Text = "傷病シート"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_当月度
        '
        Me.lbl_当月度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_当月度.ForeColor = System.Drawing.Color.White
        Me.lbl_当月度.Name = "lbl_当月度"
        Me.lbl_当月度.Size = New System.Drawing.Size(128, 37)
        Me.lbl_当月度.Text = "[ 88月度 ]"
        Me.lbl_当月度.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_施術者名
        '
        Me.lbl_施術者名.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者名.ForeColor = System.Drawing.Color.White
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Size = New System.Drawing.Size(120, 37)
        Me.lbl_施術者名.Text = "施術者名"
        '
        'lbl_施術別
        '
        Me.lbl_施術別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術別.Location = New System.Drawing.Point(407, 77)
        Me.lbl_施術別.Name = "lbl_施術別"
        Me.lbl_施術別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術別.Size = New System.Drawing.Size(36, 26)
        Me.lbl_施術別.TabIndex = 554
        Me.lbl_施術別.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.SteelBlue
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(321, 77)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(85, 26)
        Me.Label59.TabIndex = 553
        Me.Label59.Text = "施術別"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '経過等2
        '
        Me.経過等2.AcceptsReturn = True
        Me.経過等2.BackColor = System.Drawing.SystemColors.Window
        Me.経過等2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.経過等2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.経過等2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.経過等2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.経過等2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.経過等2.Location = New System.Drawing.Point(142, 601)
        Me.経過等2.MaxLength = 0
        Me.経過等2.Multiline = True
        Me.経過等2.Name = "経過等2"
        Me.経過等2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.経過等2.Size = New System.Drawing.Size(375, 43)
        Me.経過等2.TabIndex = 18
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(50, 439)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(87, 12)
        Me.Label23.TabIndex = 556
        Me.Label23.Text = "Ctrl＋Enter改行"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Chk_同意期間指定
        '
        Me.Chk_同意期間指定.AutoSize = True
        Me.Chk_同意期間指定.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_同意期間指定.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_同意期間指定.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_同意期間指定.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_同意期間指定.Location = New System.Drawing.Point(932, 287)
        Me.Chk_同意期間指定.Name = "Chk_同意期間指定"
        Me.Chk_同意期間指定.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_同意期間指定.Size = New System.Drawing.Size(75, 68)
        Me.Chk_同意期間指定.TabIndex = 40
        Me.Chk_同意期間指定.Text = "医師に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よる同" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "意期間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の指定"
        Me.Chk_同意期間指定.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Chk_同意期間指定.UseVisualStyleBackColor = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(49, 521)
        Me.Label61.Name = "Label61"
        Me.Label61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label61.Size = New System.Drawing.Size(91, 14)
        Me.Label61.TabIndex = 558
        Me.Label61.Text = "施術開始当日"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label63.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label63.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(49, 539)
        Me.Label63.Name = "Label63"
        Me.Label63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label63.Size = New System.Drawing.Size(91, 14)
        Me.Label63.TabIndex = 560
        Me.Label63.Text = "の現症（必須）"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_状態記入書
        '
        Me.lbl_状態記入書.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lbl_状態記入書.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_状態記入書.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_状態記入書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_状態記入書.ForeColor = System.Drawing.Color.White
        Me.lbl_状態記入書.Location = New System.Drawing.Point(558, 544)
        Me.lbl_状態記入書.Name = "lbl_状態記入書"
        Me.lbl_状態記入書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_状態記入書.Size = New System.Drawing.Size(92, 116)
        Me.lbl_状態記入書.TabIndex = 634
        Me.lbl_状態記入書.Text = "必要な理由"
        Me.lbl_状態記入書.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '状態_必要な理由
        '
        Me.状態_必要な理由.AcceptsReturn = True
        Me.状態_必要な理由.BackColor = System.Drawing.SystemColors.Window
        Me.状態_必要な理由.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.状態_必要な理由.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.状態_必要な理由.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_必要な理由.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_必要な理由.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.状態_必要な理由.Location = New System.Drawing.Point(651, 544)
        Me.状態_必要な理由.MaxLength = 0
        Me.状態_必要な理由.Multiline = True
        Me.状態_必要な理由.Name = "状態_必要な理由"
        Me.状態_必要な理由.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_必要な理由.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.状態_必要な理由.Size = New System.Drawing.Size(341, 116)
        Me.状態_必要な理由.TabIndex = 45
        '
        'レセプト摘要
        '
        Me.レセプト摘要.BackColor = System.Drawing.SystemColors.Window
        Me.レセプト摘要.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.レセプト摘要.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.レセプト摘要.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.レセプト摘要.ForeColor = System.Drawing.SystemColors.WindowText
        Me.レセプト摘要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.レセプト摘要.Location = New System.Drawing.Point(142, 358)
        Me.レセプト摘要.MaxLength = 0
        Me.レセプト摘要.Multiline = True
        Me.レセプト摘要.Name = "レセプト摘要"
        Me.レセプト摘要.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.レセプト摘要.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.レセプト摘要.Size = New System.Drawing.Size(375, 102)
        Me.レセプト摘要.TabIndex = 14
        '
        'Btn_報告書
        '
        Me.Btn_報告書.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_報告書.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_報告書.Image = CType(resources.GetObject("Btn_報告書.Image"), System.Drawing.Image)
        Me.Btn_報告書.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_報告書.Location = New System.Drawing.Point(735, 41)
        Me.Btn_報告書.Name = "Btn_報告書"
        Me.Btn_報告書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_報告書.Size = New System.Drawing.Size(87, 53)
        Me.Btn_報告書.TabIndex = 53
        Me.Btn_報告書.TabStop = False
        Me.Btn_報告書.Text = "報告書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F8"
        Me.Btn_報告書.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_報告書.UseVisualStyleBackColor = False
        '
        'Btn_印刷
        '
        Me.Btn_印刷.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_印刷.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_印刷.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_印刷.Image = CType(resources.GetObject("Btn_印刷.Image"), System.Drawing.Image)
        Me.Btn_印刷.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_印刷.Location = New System.Drawing.Point(907, 41)
        Me.Btn_印刷.Name = "Btn_印刷"
        Me.Btn_印刷.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_印刷.Size = New System.Drawing.Size(87, 53)
        Me.Btn_印刷.TabIndex = 55
        Me.Btn_印刷.TabStop = False
        Me.Btn_印刷.Text = "印 刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F10"
        Me.Btn_印刷.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_印刷.UseVisualStyleBackColor = False
        '
        'Btn_患者
        '
        Me.Btn_患者.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_患者.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_患者.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_患者.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_患者.Image = CType(resources.GetObject("Btn_患者.Image"), System.Drawing.Image)
        Me.Btn_患者.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_患者.Location = New System.Drawing.Point(477, 41)
        Me.Btn_患者.Name = "Btn_患者"
        Me.Btn_患者.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_患者.Size = New System.Drawing.Size(87, 53)
        Me.Btn_患者.TabIndex = 50
        Me.Btn_患者.TabStop = False
        Me.Btn_患者.Text = "患 者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F5"
        Me.Btn_患者.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_患者.UseVisualStyleBackColor = False
        '
        'Btn_施術
        '
        Me.Btn_施術.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_施術.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_施術.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_施術.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術.Image = CType(resources.GetObject("Btn_施術.Image"), System.Drawing.Image)
        Me.Btn_施術.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_施術.Location = New System.Drawing.Point(821, 41)
        Me.Btn_施術.Name = "Btn_施術"
        Me.Btn_施術.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_施術.Size = New System.Drawing.Size(87, 53)
        Me.Btn_施術.TabIndex = 54
        Me.Btn_施術.TabStop = False
        Me.Btn_施術.Text = "施 術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F9"
        Me.Btn_施術.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_施術.UseVisualStyleBackColor = False
        '
        'Btn_傷病
        '
        Me.Btn_傷病.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_傷病.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_傷病.Enabled = False
        Me.Btn_傷病.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_傷病.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_傷病.Image = CType(resources.GetObject("Btn_傷病.Image"), System.Drawing.Image)
        Me.Btn_傷病.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_傷病.Location = New System.Drawing.Point(563, 41)
        Me.Btn_傷病.Name = "Btn_傷病"
        Me.Btn_傷病.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_傷病.Size = New System.Drawing.Size(87, 53)
        Me.Btn_傷病.TabIndex = 51
        Me.Btn_傷病.TabStop = False
        Me.Btn_傷病.Text = "傷 病" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F6"
        Me.Btn_傷病.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_傷病.UseVisualStyleBackColor = False
        '
        'Btn_保険証
        '
        Me.Btn_保険証.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_保険証.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_保険証.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_保険証.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_保険証.Image = CType(resources.GetObject("Btn_保険証.Image"), System.Drawing.Image)
        Me.Btn_保険証.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_保険証.Location = New System.Drawing.Point(649, 41)
        Me.Btn_保険証.Name = "Btn_保険証"
        Me.Btn_保険証.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_保険証.Size = New System.Drawing.Size(87, 53)
        Me.Btn_保険証.TabIndex = 52
        Me.Btn_保険証.TabStop = False
        Me.Btn_保険証.Text = "保険証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F7"
        Me.Btn_保険証.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保険証.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(529, 371)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(28, 317)
        Me.Label12.TabIndex = 657
        Me.Label12.Text = "１" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "月" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "回" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "以" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "状" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "書"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '状態_評価日
        '
        Me.状態_評価日.AcceptsReturn = True
        Me.状態_評価日.BackColor = System.Drawing.SystemColors.Window
        Me.状態_評価日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.状態_評価日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.状態_評価日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_評価日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_評価日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.状態_評価日.Location = New System.Drawing.Point(861, 661)
        Me.状態_評価日.MaxLength = 2
        Me.状態_評価日.Name = "状態_評価日"
        Me.状態_評価日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_評価日.Size = New System.Drawing.Size(40, 27)
        Me.状態_評価日.TabIndex = 49
        Me.状態_評価日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '状態_評価月
        '
        Me.状態_評価月.AcceptsReturn = True
        Me.状態_評価月.BackColor = System.Drawing.SystemColors.Window
        Me.状態_評価月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.状態_評価月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.状態_評価月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_評価月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_評価月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.状態_評価月.Location = New System.Drawing.Point(790, 661)
        Me.状態_評価月.MaxLength = 2
        Me.状態_評価月.Name = "状態_評価月"
        Me.状態_評価月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_評価月.Size = New System.Drawing.Size(40, 27)
        Me.状態_評価月.TabIndex = 48
        Me.状態_評価月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '状態_評価年
        '
        Me.状態_評価年.AcceptsReturn = True
        Me.状態_評価年.BackColor = System.Drawing.SystemColors.Window
        Me.状態_評価年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.状態_評価年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.状態_評価年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_評価年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_評価年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.状態_評価年.Location = New System.Drawing.Point(719, 661)
        Me.状態_評価年.MaxLength = 2
        Me.状態_評価年.Name = "状態_評価年"
        Me.状態_評価年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_評価年.Size = New System.Drawing.Size(40, 27)
        Me.状態_評価年.TabIndex = 47
        Me.状態_評価年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '状態_評価年号
        '
        Me.状態_評価年号.BackColor = System.Drawing.SystemColors.Window
        Me.状態_評価年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_評価年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.状態_評価年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_評価年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_評価年号.Location = New System.Drawing.Point(651, 661)
        Me.状態_評価年号.Name = "状態_評価年号"
        Me.状態_評価年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_評価年号.Size = New System.Drawing.Size(67, 27)
        Me.状態_評価年号.TabIndex = 46
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(762, 669)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(24, 16)
        Me.Label40.TabIndex = 662
        Me.Label40.Text = "年"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(833, 669)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 663
        Me.Label41.Text = "月"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(904, 669)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 664
        Me.Label42.Text = "日"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(558, 661)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(92, 27)
        Me.Label43.TabIndex = 665
        Me.Label43.Text = "評価日"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '状態_症状その他
        '
        Me.状態_症状その他.AcceptsReturn = True
        Me.状態_症状その他.BackColor = System.Drawing.SystemColors.Window
        Me.状態_症状その他.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.状態_症状その他.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.状態_症状その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_症状その他.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_症状その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.状態_症状その他.Location = New System.Drawing.Point(93, 72)
        Me.状態_症状その他.MaxLength = 0
        Me.状態_症状その他.Multiline = True
        Me.状態_症状その他.Name = "状態_症状その他"
        Me.状態_症状その他.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_症状その他.Size = New System.Drawing.Size(138, 43)
        Me.状態_症状その他.TabIndex = 2
        '
        '状態_立位
        '
        Me.状態_立位.BackColor = System.Drawing.SystemColors.Window
        Me.状態_立位.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_立位.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.状態_立位.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_立位.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_立位.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.状態_立位.Location = New System.Drawing.Point(348, 104)
        Me.状態_立位.Name = "状態_立位"
        Me.状態_立位.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_立位.Size = New System.Drawing.Size(87, 25)
        Me.状態_立位.TabIndex = 7
        '
        '状態_立ち上がり
        '
        Me.状態_立ち上がり.BackColor = System.Drawing.SystemColors.Window
        Me.状態_立ち上がり.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_立ち上がり.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.状態_立ち上がり.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_立ち上がり.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_立ち上がり.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.状態_立ち上がり.Location = New System.Drawing.Point(348, 78)
        Me.状態_立ち上がり.Name = "状態_立ち上がり"
        Me.状態_立ち上がり.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_立ち上がり.Size = New System.Drawing.Size(87, 25)
        Me.状態_立ち上がり.TabIndex = 6
        '
        '状態_座位
        '
        Me.状態_座位.BackColor = System.Drawing.SystemColors.Window
        Me.状態_座位.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_座位.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.状態_座位.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_座位.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_座位.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.状態_座位.Location = New System.Drawing.Point(348, 52)
        Me.状態_座位.Name = "状態_座位"
        Me.状態_座位.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_座位.Size = New System.Drawing.Size(87, 25)
        Me.状態_座位.TabIndex = 5
        '
        '状態_起き上がり
        '
        Me.状態_起き上がり.BackColor = System.Drawing.SystemColors.Window
        Me.状態_起き上がり.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_起き上がり.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.状態_起き上がり.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_起き上がり.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_起き上がり.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.状態_起き上がり.Location = New System.Drawing.Point(348, 26)
        Me.状態_起き上がり.Name = "状態_起き上がり"
        Me.状態_起き上がり.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_起き上がり.Size = New System.Drawing.Size(87, 25)
        Me.状態_起き上がり.TabIndex = 4
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(263, 104)
        Me.Label56.Name = "Label56"
        Me.Label56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label56.Size = New System.Drawing.Size(84, 25)
        Me.Label56.TabIndex = 747
        Me.Label56.Text = "立位"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label57.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(263, 78)
        Me.Label57.Name = "Label57"
        Me.Label57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label57.Size = New System.Drawing.Size(84, 25)
        Me.Label57.TabIndex = 746
        Me.Label57.Text = "立ち上がり"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label60.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label60.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Location = New System.Drawing.Point(263, 52)
        Me.Label60.Name = "Label60"
        Me.Label60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label60.Size = New System.Drawing.Size(84, 25)
        Me.Label60.TabIndex = 745
        Me.Label60.Text = "座位"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label62.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(263, 26)
        Me.Label62.Name = "Label62"
        Me.Label62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label62.Size = New System.Drawing.Size(84, 25)
        Me.Label62.TabIndex = 744
        Me.Label62.Text = "起き上がり"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label64.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(0, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label64.Size = New System.Drawing.Size(92, 116)
        Me.Label64.TabIndex = 743
        Me.Label64.Text = "症状"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '状態_chk_関節拘縮
        '
        Me.状態_chk_関節拘縮.AutoSize = True
        Me.状態_chk_関節拘縮.BackColor = System.Drawing.SystemColors.Control
        Me.状態_chk_関節拘縮.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_chk_関節拘縮.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_chk_関節拘縮.ForeColor = System.Drawing.SystemColors.ControlText
        Me.状態_chk_関節拘縮.Location = New System.Drawing.Point(103, 27)
        Me.状態_chk_関節拘縮.Name = "状態_chk_関節拘縮"
        Me.状態_chk_関節拘縮.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_chk_関節拘縮.Size = New System.Drawing.Size(95, 21)
        Me.状態_chk_関節拘縮.TabIndex = 1
        Me.状態_chk_関節拘縮.Text = "関節拘縮"
        Me.状態_chk_関節拘縮.UseVisualStyleBackColor = False
        '
        '状態_chk_筋麻痺
        '
        Me.状態_chk_筋麻痺.AutoSize = True
        Me.状態_chk_筋麻痺.BackColor = System.Drawing.SystemColors.Control
        Me.状態_chk_筋麻痺.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_chk_筋麻痺.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_chk_筋麻痺.ForeColor = System.Drawing.SystemColors.ControlText
        Me.状態_chk_筋麻痺.Location = New System.Drawing.Point(103, 4)
        Me.状態_chk_筋麻痺.Name = "状態_chk_筋麻痺"
        Me.状態_chk_筋麻痺.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_chk_筋麻痺.Size = New System.Drawing.Size(78, 21)
        Me.状態_chk_筋麻痺.TabIndex = 0
        Me.状態_chk_筋麻痺.Text = "筋麻痺"
        Me.状態_chk_筋麻痺.UseVisualStyleBackColor = False
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(234, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label65.Size = New System.Drawing.Size(28, 129)
        Me.Label65.TabIndex = 742
        Me.Label65.Text = "基" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '状態_寝返り
        '
        Me.状態_寝返り.BackColor = System.Drawing.SystemColors.Window
        Me.状態_寝返り.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_寝返り.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.状態_寝返り.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_寝返り.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_寝返り.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.状態_寝返り.Location = New System.Drawing.Point(348, 0)
        Me.状態_寝返り.Name = "状態_寝返り"
        Me.状態_寝返り.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_寝返り.Size = New System.Drawing.Size(87, 25)
        Me.状態_寝返り.TabIndex = 3
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label66.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(263, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label66.Size = New System.Drawing.Size(84, 25)
        Me.Label66.TabIndex = 741
        Me.Label66.Text = "寝返り"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_改善や変化補足
        '
        Me.lbl_改善や変化補足.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_改善や変化補足.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_改善や変化補足.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_改善や変化補足.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_改善や変化補足.Location = New System.Drawing.Point(743, 512)
        Me.lbl_改善や変化補足.Name = "lbl_改善や変化補足"
        Me.lbl_改善や変化補足.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_改善や変化補足.Size = New System.Drawing.Size(254, 27)
        Me.lbl_改善や変化補足.TabIndex = 753
        Me.lbl_改善や変化補足.Text = "※前月の評価が「有り」の場合に記入"
        Me.lbl_改善や変化補足.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '状態_Opt_評価有り
        '
        Me.状態_Opt_評価有り.AutoSize = True
        Me.状態_Opt_評価有り.BackColor = System.Drawing.SystemColors.Control
        Me.状態_Opt_評価有り.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_Opt_評価有り.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_Opt_評価有り.ForeColor = System.Drawing.SystemColors.ControlText
        Me.状態_Opt_評価有り.Location = New System.Drawing.Point(9, 3)
        Me.状態_Opt_評価有り.Name = "状態_Opt_評価有り"
        Me.状態_Opt_評価有り.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_Opt_評価有り.Size = New System.Drawing.Size(57, 22)
        Me.状態_Opt_評価有り.TabIndex = 0
        Me.状態_Opt_評価有り.Text = "有り"
        Me.状態_Opt_評価有り.UseVisualStyleBackColor = False
        '
        '状態_Opt_評価無し
        '
        Me.状態_Opt_評価無し.AutoSize = True
        Me.状態_Opt_評価無し.BackColor = System.Drawing.SystemColors.Control
        Me.状態_Opt_評価無し.Checked = True
        Me.状態_Opt_評価無し.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_Opt_評価無し.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_Opt_評価無し.ForeColor = System.Drawing.Color.MediumBlue
        Me.状態_Opt_評価無し.Location = New System.Drawing.Point(78, 2)
        Me.状態_Opt_評価無し.Name = "状態_Opt_評価無し"
        Me.状態_Opt_評価無し.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_Opt_評価無し.Size = New System.Drawing.Size(58, 22)
        Me.状態_Opt_評価無し.TabIndex = 1
        Me.状態_Opt_評価無し.TabStop = True
        Me.状態_Opt_評価無し.Text = "無し"
        Me.状態_Opt_評価無し.UseVisualStyleBackColor = False
        '
        'lbl_前月の評価
        '
        Me.lbl_前月の評価.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lbl_前月の評価.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前月の評価.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_前月の評価.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前月の評価.ForeColor = System.Drawing.Color.White
        Me.lbl_前月の評価.Location = New System.Drawing.Point(558, 488)
        Me.lbl_前月の評価.Name = "lbl_前月の評価"
        Me.lbl_前月の評価.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_前月の評価.Size = New System.Drawing.Size(92, 27)
        Me.lbl_前月の評価.TabIndex = 752
        Me.lbl_前月の評価.Text = "前月の評価"
        Me.lbl_前月の評価.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '状態_改善変化
        '
        Me.状態_改善変化.AutoCompleteCustomSource.AddRange(New String() {"", "悪化", "維持", "改善小", "改善中", "改善大"})
        Me.状態_改善変化.BackColor = System.Drawing.SystemColors.Window
        Me.状態_改善変化.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_改善変化.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.状態_改善変化.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_改善変化.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_改善変化.Items.AddRange(New Object() {"", "悪化", "維持", "改善小", "改善中", "改善大"})
        Me.状態_改善変化.Location = New System.Drawing.Point(651, 516)
        Me.状態_改善変化.Name = "状態_改善変化"
        Me.状態_改善変化.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_改善変化.Size = New System.Drawing.Size(87, 27)
        Me.状態_改善変化.TabIndex = 44
        '
        'lbl_改善や変化
        '
        Me.lbl_改善や変化.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lbl_改善や変化.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_改善や変化.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_改善や変化.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_改善や変化.ForeColor = System.Drawing.Color.White
        Me.lbl_改善や変化.Location = New System.Drawing.Point(558, 516)
        Me.lbl_改善や変化.Name = "lbl_改善や変化"
        Me.lbl_改善や変化.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_改善や変化.Size = New System.Drawing.Size(92, 27)
        Me.lbl_改善や変化.TabIndex = 751
        Me.lbl_改善や変化.Text = "改善や変化"
        Me.lbl_改善や変化.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panelマッサージ
        '
        Me.Panelマッサージ.BackColor = System.Drawing.SystemColors.Control
        Me.Panelマッサージ.Controls.Add(Me.Label44)
        Me.Panelマッサージ.Controls.Add(Me.状態_症状その他)
        Me.Panelマッサージ.Controls.Add(Me.状態_立位)
        Me.Panelマッサージ.Controls.Add(Me.状態_立ち上がり)
        Me.Panelマッサージ.Controls.Add(Me.状態_座位)
        Me.Panelマッサージ.Controls.Add(Me.状態_起き上がり)
        Me.Panelマッサージ.Controls.Add(Me.Label56)
        Me.Panelマッサージ.Controls.Add(Me.Label57)
        Me.Panelマッサージ.Controls.Add(Me.Label60)
        Me.Panelマッサージ.Controls.Add(Me.Label62)
        Me.Panelマッサージ.Controls.Add(Me.Label64)
        Me.Panelマッサージ.Controls.Add(Me.状態_chk_関節拘縮)
        Me.Panelマッサージ.Controls.Add(Me.状態_chk_筋麻痺)
        Me.Panelマッサージ.Controls.Add(Me.Label65)
        Me.Panelマッサージ.Controls.Add(Me.状態_寝返り)
        Me.Panelマッサージ.Controls.Add(Me.Label66)
        Me.Panelマッサージ.Location = New System.Drawing.Point(558, 371)
        Me.Panelマッサージ.Name = "Panelマッサージ"
        Me.Panelマッサージ.Size = New System.Drawing.Size(447, 131)
        Me.Panelマッサージ.TabIndex = 42
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(95, 54)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(71, 16)
        Me.Label44.TabIndex = 757
        Me.Label44.Text = "（その他）"
        '
        'Panel鍼灸
        '
        Me.Panel鍼灸.Controls.Add(Me.状態_痛みの強さ)
        Me.Panel鍼灸.Controls.Add(Me.Label67)
        Me.Panel鍼灸.Controls.Add(Me.Label68)
        Me.Panel鍼灸.Location = New System.Drawing.Point(558, 371)
        Me.Panel鍼灸.Name = "Panel鍼灸"
        Me.Panel鍼灸.Size = New System.Drawing.Size(389, 29)
        Me.Panel鍼灸.TabIndex = 41
        Me.Panel鍼灸.Visible = False
        '
        '状態_痛みの強さ
        '
        Me.状態_痛みの強さ.BackColor = System.Drawing.SystemColors.Window
        Me.状態_痛みの強さ.Cursor = System.Windows.Forms.Cursors.Default
        Me.状態_痛みの強さ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.状態_痛みの強さ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.状態_痛みの強さ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.状態_痛みの強さ.Items.AddRange(New Object() {"", "０", "１", "２", "３", "４", "５", "６", "７", "８", "９", "１０"})
        Me.状態_痛みの強さ.Location = New System.Drawing.Point(93, 0)
        Me.状態_痛みの強さ.Name = "状態_痛みの強さ"
        Me.状態_痛みの強さ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.状態_痛みの強さ.Size = New System.Drawing.Size(87, 27)
        Me.状態_痛みの強さ.TabIndex = 0
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(0, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label67.Size = New System.Drawing.Size(92, 27)
        Me.Label67.TabIndex = 735
        Me.Label67.Text = "痛みの強さ"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.SystemColors.Control
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label68.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(185, 7)
        Me.Label68.Name = "Label68"
        Me.Label68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label68.Size = New System.Drawing.Size(135, 16)
        Me.Label68.TabIndex = 736
        Me.Label68.Text = "※ＮＲＳによる評価"
        '
        'Panel前月の評価
        '
        Me.Panel前月の評価.Controls.Add(Me.状態_Opt_評価有り)
        Me.Panel前月の評価.Controls.Add(Me.状態_Opt_評価無し)
        Me.Panel前月の評価.Location = New System.Drawing.Point(651, 489)
        Me.Panel前月の評価.Name = "Panel前月の評価"
        Me.Panel前月の評価.Size = New System.Drawing.Size(140, 27)
        Me.Panel前月の評価.TabIndex = 43
        '
        '業務上その他
        '
        Me.業務上その他.AcceptsReturn = True
        Me.業務上その他.BackColor = System.Drawing.SystemColors.Window
        Me.業務上その他.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.業務上その他.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.業務上その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.業務上その他.ForeColor = System.Drawing.SystemColors.WindowText
        Me.業務上その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.業務上その他.Location = New System.Drawing.Point(317, 286)
        Me.業務上その他.MaxLength = 0
        Me.業務上その他.Name = "業務上その他"
        Me.業務上その他.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.業務上その他.Size = New System.Drawing.Size(129, 26)
        Me.業務上その他.TabIndex = 12
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(449, 289)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(21, 21)
        Me.Label46.TabIndex = 756
        Me.Label46.Text = "）"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(293, 289)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(21, 21)
        Me.Label45.TabIndex = 755
        Me.Label45.Text = "（"
        '
        '傷病シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.業務上その他)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Panel前月の評価)
        Me.Controls.Add(Me.lbl_改善や変化補足)
        Me.Controls.Add(Me.lbl_前月の評価)
        Me.Controls.Add(Me.状態_改善変化)
        Me.Controls.Add(Me.lbl_改善や変化)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.状態_評価日)
        Me.Controls.Add(Me.状態_評価月)
        Me.Controls.Add(Me.状態_評価年)
        Me.Controls.Add(Me.状態_評価年号)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_保険証)
        Me.Controls.Add(Me.状態_必要な理由)
        Me.Controls.Add(Me.Chk_同意期間指定)
        Me.Controls.Add(Me.lbl_状態記入書)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.経過等2)
        Me.Controls.Add(Me.lbl_施術別)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Opt_その他)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Opt_同意書)
        Me.Controls.Add(Me.Opt_診断書)
        Me.Controls.Add(Me.Btn_同意検索)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.同意至日)
        Me.Controls.Add(Me.同意至月)
        Me.Controls.Add(Me.同意至年)
        Me.Controls.Add(Me.同意至年号)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.同意自日)
        Me.Controls.Add(Me.同意自月)
        Me.Controls.Add(Me.同意自年)
        Me.Controls.Add(Me.同意自年号)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.同意日)
        Me.Controls.Add(Me.同意月)
        Me.Controls.Add(Me.同意年)
        Me.Controls.Add(Me.同意年号)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.同意病院名)
        Me.Controls.Add(Me.同意住所)
        Me.Controls.Add(Me.同意フリガナ)
        Me.Controls.Add(Me.同意医師名)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.施術録備考)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.経過等1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.症状)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.既往症)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me._Label_69)
        Me.Controls.Add(Me._Label_68)
        Me.Controls.Add(Me.業務上外)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbl_レセプト摘要)
        Me.Controls.Add(Me.レセプト摘要)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.発病の原因)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.主要症状)
        Me.Controls.Add(Me.傷病名付記)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.傷病名その他)
        Me.Controls.Add(Me.傷病名)
        Me.Controls.Add(Me.lbl_往療理由)
        Me.Controls.Add(Me.初療日)
        Me.Controls.Add(Me.初療月)
        Me.Controls.Add(Me.初療年)
        Me.Controls.Add(Me.初療年号)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.発病日)
        Me.Controls.Add(Me.発病月)
        Me.Controls.Add(Me.発病年)
        Me.Controls.Add(Me.発病年号)
        Me.Controls.Add(Me._Label_5)
        Me.Controls.Add(Me._Label_11)
        Me.Controls.Add(Me._Label_12)
        Me.Controls.Add(Me._Label_13)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel鍼灸)
        Me.Controls.Add(Me.Panelマッサージ)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "傷病シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "傷病シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.Panelマッサージ.ResumeLayout(False)
        Me.Panelマッサージ.PerformLayout()
        Me.Panel鍼灸.ResumeLayout(False)
        Me.Panel鍼灸.PerformLayout()
        Me.Panel前月の評価.ResumeLayout(False)
        Me.Panel前月の評価.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
