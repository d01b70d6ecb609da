<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 報告書シート
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(報告書シート))
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.施術報告経過 = New System.Windows.Forms.TextBox()
        Me.交付日 = New System.Windows.Forms.TextBox()
        Me.交付月 = New System.Windows.Forms.TextBox()
        Me.交付年 = New System.Windows.Forms.TextBox()
        Me.交付年号 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.前回交付月 = New System.Windows.Forms.TextBox()
        Me.前回交付年 = New System.Windows.Forms.TextBox()
        Me.前回交付年号 = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.chk_交付 = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.施術報告特記 = New System.Windows.Forms.TextBox()
        Me.lbl_施術報告特記 = New System.Windows.Forms.Label()
        Me.lbl_施術報告経過 = New System.Windows.Forms.Label()
        Me.lbl_施術報告内容頻度 = New System.Windows.Forms.Label()
        Me.施術報告内容 = New System.Windows.Forms.TextBox()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.lbl_施術報告書 = New System.Windows.Forms.Label()
        Me.Panel報告 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_施術別 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_施術報告傷病名 = New System.Windows.Forms.Label()
        Me.施術報告傷病名 = New System.Windows.Forms.TextBox()
        Me.lbl_施術報告内容 = New System.Windows.Forms.Label()
        Me.lbl_施術報告頻度 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.高診日 = New System.Windows.Forms.TextBox()
        Me.高診月 = New System.Windows.Forms.TextBox()
        Me.高診年 = New System.Windows.Forms.TextBox()
        Me.高診年号 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.高診症状 = New System.Windows.Forms.TextBox()
        Me.lbl_高診症状 = New System.Windows.Forms.Label()
        Me.再同意補足 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.再同意日 = New System.Windows.Forms.TextBox()
        Me.再同意月 = New System.Windows.Forms.TextBox()
        Me.再同意年 = New System.Windows.Forms.TextBox()
        Me.再同意年号 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.施術報告平均 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolStrip見出.SuspendLayout()
        Me.Panel報告.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Btn_印刷.TabIndex = 26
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
        Me.Btn_患者.TabIndex = 21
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
        Me.Btn_施術.TabIndex = 25
        Me.Btn_施術.TabStop = False
        Me.Btn_施術.Text = "施 術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F9"
        Me.Btn_施術.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_施術.UseVisualStyleBackColor = False
        '
        'Btn_傷病
        '
        Me.Btn_傷病.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_傷病.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_傷病.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_傷病.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_傷病.Image = CType(resources.GetObject("Btn_傷病.Image"), System.Drawing.Image)
        Me.Btn_傷病.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_傷病.Location = New System.Drawing.Point(563, 41)
        Me.Btn_傷病.Name = "Btn_傷病"
        Me.Btn_傷病.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_傷病.Size = New System.Drawing.Size(87, 53)
        Me.Btn_傷病.TabIndex = 22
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
        Me.Btn_保険証.TabIndex = 23
        Me.Btn_保険証.TabStop = False
        Me.Btn_保険証.Text = "保険証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F7"
        Me.Btn_保険証.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保険証.UseVisualStyleBackColor = False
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
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.lbl_施術者名})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 27
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(172, 37)
        Me.ToolStripLabel1.Text = "報告書シート"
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
        '施術報告経過
        '
        Me.施術報告経過.AcceptsReturn = True
        Me.施術報告経過.BackColor = System.Drawing.SystemColors.ControlLight
        Me.施術報告経過.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術報告経過.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術報告経過.Enabled = False
        Me.施術報告経過.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術報告経過.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術報告経過.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術報告経過.Location = New System.Drawing.Point(75, 468)
        Me.施術報告経過.MaxLength = 0
        Me.施術報告経過.Multiline = True
        Me.施術報告経過.Name = "施術報告経過"
        Me.施術報告経過.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術報告経過.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.施術報告経過.Size = New System.Drawing.Size(451, 131)
        Me.施術報告経過.TabIndex = 9
        '
        '交付日
        '
        Me.交付日.AcceptsReturn = True
        Me.交付日.BackColor = System.Drawing.SystemColors.Window
        Me.交付日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.交付日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.交付日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.交付日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.交付日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.交付日.Location = New System.Drawing.Point(327, 2)
        Me.交付日.MaxLength = 2
        Me.交付日.Name = "交付日"
        Me.交付日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.交付日.Size = New System.Drawing.Size(40, 27)
        Me.交付日.TabIndex = 3
        Me.交付日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '交付月
        '
        Me.交付月.AcceptsReturn = True
        Me.交付月.BackColor = System.Drawing.SystemColors.Window
        Me.交付月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.交付月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.交付月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.交付月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.交付月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.交付月.Location = New System.Drawing.Point(256, 2)
        Me.交付月.MaxLength = 2
        Me.交付月.Name = "交付月"
        Me.交付月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.交付月.Size = New System.Drawing.Size(40, 27)
        Me.交付月.TabIndex = 2
        Me.交付月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '交付年
        '
        Me.交付年.AcceptsReturn = True
        Me.交付年.BackColor = System.Drawing.SystemColors.Window
        Me.交付年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.交付年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.交付年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.交付年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.交付年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.交付年.Location = New System.Drawing.Point(185, 2)
        Me.交付年.MaxLength = 2
        Me.交付年.Name = "交付年"
        Me.交付年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.交付年.Size = New System.Drawing.Size(40, 27)
        Me.交付年.TabIndex = 1
        Me.交付年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '交付年号
        '
        Me.交付年号.BackColor = System.Drawing.SystemColors.Window
        Me.交付年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.交付年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.交付年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.交付年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.交付年号.Location = New System.Drawing.Point(117, 2)
        Me.交付年号.Name = "交付年号"
        Me.交付年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.交付年号.Size = New System.Drawing.Size(67, 27)
        Me.交付年号.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(10, 2)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(106, 27)
        Me.Label40.TabIndex = 673
        Me.Label40.Text = "交付日"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(228, 10)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 674
        Me.Label41.Text = "年"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(299, 10)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 675
        Me.Label42.Text = "月"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(370, 10)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(24, 16)
        Me.Label43.TabIndex = 676
        Me.Label43.Text = "日"
        '
        '前回交付月
        '
        Me.前回交付月.AcceptsReturn = True
        Me.前回交付月.BackColor = System.Drawing.SystemColors.Window
        Me.前回交付月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.前回交付月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.前回交付月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.前回交付月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.前回交付月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.前回交付月.Location = New System.Drawing.Point(456, 154)
        Me.前回交付月.MaxLength = 2
        Me.前回交付月.Name = "前回交付月"
        Me.前回交付月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.前回交付月.Size = New System.Drawing.Size(35, 27)
        Me.前回交付月.TabIndex = 3
        Me.前回交付月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '前回交付年
        '
        Me.前回交付年.AcceptsReturn = True
        Me.前回交付年.BackColor = System.Drawing.SystemColors.Window
        Me.前回交付年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.前回交付年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.前回交付年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.前回交付年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.前回交付年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.前回交付年.Location = New System.Drawing.Point(392, 154)
        Me.前回交付年.MaxLength = 2
        Me.前回交付年.Name = "前回交付年"
        Me.前回交付年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.前回交付年.Size = New System.Drawing.Size(35, 27)
        Me.前回交付年.TabIndex = 2
        Me.前回交付年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '前回交付年号
        '
        Me.前回交付年号.BackColor = System.Drawing.SystemColors.Window
        Me.前回交付年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.前回交付年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.前回交付年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.前回交付年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.前回交付年号.Location = New System.Drawing.Point(324, 154)
        Me.前回交付年号.Name = "前回交付年号"
        Me.前回交付年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.前回交付年号.Size = New System.Drawing.Size(67, 27)
        Me.前回交付年号.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(429, 160)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(25, 17)
        Me.Label45.TabIndex = 671
        Me.Label45.Text = "年"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(494, 160)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(25, 17)
        Me.Label46.TabIndex = 672
        Me.Label46.Text = "月"
        '
        'chk_交付
        '
        Me.chk_交付.AutoSize = True
        Me.chk_交付.BackColor = System.Drawing.SystemColors.Control
        Me.chk_交付.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_交付.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_交付.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk_交付.Location = New System.Drawing.Point(130, 157)
        Me.chk_交付.Name = "chk_交付"
        Me.chk_交付.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_交付.Size = New System.Drawing.Size(100, 22)
        Me.chk_交付.TabIndex = 0
        Me.chk_交付.Text = "交付する"
        Me.chk_交付.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(17, 154)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(106, 27)
        Me.Label47.TabIndex = 669
        Me.Label47.Text = "交 付"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術報告特記
        '
        Me.施術報告特記.AcceptsReturn = True
        Me.施術報告特記.BackColor = System.Drawing.SystemColors.ControlLight
        Me.施術報告特記.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術報告特記.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術報告特記.Enabled = False
        Me.施術報告特記.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術報告特記.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術報告特記.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術報告特記.Location = New System.Drawing.Point(75, 607)
        Me.施術報告特記.MaxLength = 0
        Me.施術報告特記.Multiline = True
        Me.施術報告特記.Name = "施術報告特記"
        Me.施術報告特記.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術報告特記.Size = New System.Drawing.Size(434, 81)
        Me.施術報告特記.TabIndex = 10
        '
        'lbl_施術報告特記
        '
        Me.lbl_施術報告特記.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告特記.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告特記.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告特記.Enabled = False
        Me.lbl_施術報告特記.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告特記.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告特記.Location = New System.Drawing.Point(17, 607)
        Me.lbl_施術報告特記.Name = "lbl_施術報告特記"
        Me.lbl_施術報告特記.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告特記.Size = New System.Drawing.Size(57, 81)
        Me.lbl_施術報告特記.TabIndex = 667
        Me.lbl_施術報告特記.Text = "特" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記"
        Me.lbl_施術報告特記.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_施術報告経過
        '
        Me.lbl_施術報告経過.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告経過.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告経過.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告経過.Enabled = False
        Me.lbl_施術報告経過.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告経過.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告経過.Location = New System.Drawing.Point(17, 468)
        Me.lbl_施術報告経過.Name = "lbl_施術報告経過"
        Me.lbl_施術報告経過.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告経過.Size = New System.Drawing.Size(57, 131)
        Me.lbl_施術報告経過.TabIndex = 666
        Me.lbl_施術報告経過.Text = "患" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "状" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "経" & Global.Microsoft.VisualBasic.ChrW(13) & _
    Global.Microsoft.VisualBasic.ChrW(10) & "過"
        Me.lbl_施術報告経過.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_施術報告内容頻度
        '
        Me.lbl_施術報告内容頻度.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告内容頻度.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告内容頻度.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告内容頻度.Enabled = False
        Me.lbl_施術報告内容頻度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告内容頻度.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告内容頻度.Location = New System.Drawing.Point(17, 228)
        Me.lbl_施術報告内容頻度.Name = "lbl_施術報告内容頻度"
        Me.lbl_施術報告内容頻度.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告内容頻度.Size = New System.Drawing.Size(28, 199)
        Me.lbl_施術報告内容頻度.TabIndex = 665
        Me.lbl_施術報告内容頻度.Text = "施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lbl_施術報告内容頻度.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術報告内容
        '
        Me.施術報告内容.AcceptsReturn = True
        Me.施術報告内容.BackColor = System.Drawing.SystemColors.ControlLight
        Me.施術報告内容.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術報告内容.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術報告内容.Enabled = False
        Me.施術報告内容.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術報告内容.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術報告内容.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術報告内容.Location = New System.Drawing.Point(75, 271)
        Me.施術報告内容.MaxLength = 0
        Me.施術報告内容.Multiline = True
        Me.施術報告内容.Name = "施術報告内容"
        Me.施術報告内容.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術報告内容.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.施術報告内容.Size = New System.Drawing.Size(451, 156)
        Me.施術報告内容.TabIndex = 6
        '
        'Btn_報告書
        '
        Me.Btn_報告書.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_報告書.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_報告書.Enabled = False
        Me.Btn_報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_報告書.Image = CType(resources.GetObject("Btn_報告書.Image"), System.Drawing.Image)
        Me.Btn_報告書.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_報告書.Location = New System.Drawing.Point(735, 41)
        Me.Btn_報告書.Name = "Btn_報告書"
        Me.Btn_報告書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_報告書.Size = New System.Drawing.Size(87, 53)
        Me.Btn_報告書.TabIndex = 24
        Me.Btn_報告書.TabStop = False
        Me.Btn_報告書.Text = "報告書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F8"
        Me.Btn_報告書.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_報告書.UseVisualStyleBackColor = False
        '
        'lbl_施術報告書
        '
        Me.lbl_施術報告書.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告書.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告書.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告書.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告書.Location = New System.Drawing.Point(17, 114)
        Me.lbl_施術報告書.Name = "lbl_施術報告書"
        Me.lbl_施術報告書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告書.Size = New System.Drawing.Size(494, 31)
        Me.lbl_施術報告書.TabIndex = 705
        Me.lbl_施術報告書.Text = "◆施術報告書◆"
        Me.lbl_施術報告書.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel報告
        '
        Me.Panel報告.Controls.Add(Me.交付日)
        Me.Panel報告.Controls.Add(Me.交付月)
        Me.Panel報告.Controls.Add(Me.交付年)
        Me.Panel報告.Controls.Add(Me.交付年号)
        Me.Panel報告.Controls.Add(Me.Label40)
        Me.Panel報告.Controls.Add(Me.Label41)
        Me.Panel報告.Controls.Add(Me.Label42)
        Me.Panel報告.Controls.Add(Me.Label43)
        Me.Panel報告.Enabled = False
        Me.Panel報告.Location = New System.Drawing.Point(7, 188)
        Me.Panel報告.Name = "Panel報告"
        Me.Panel報告.Size = New System.Drawing.Size(412, 33)
        Me.Panel報告.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(260, 154)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(63, 27)
        Me.Label18.TabIndex = 708
        Me.Label18.Text = "前回"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lbl_施術別.TabIndex = 715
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
        Me.Label59.TabIndex = 714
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
        Me.Label3.Location = New System.Drawing.Point(169, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(90, 26)
        Me.Label3.TabIndex = 713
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
        Me.lbl_保険種別.Location = New System.Drawing.Point(260, 50)
        Me.lbl_保険種別.Name = "lbl_保険種別"
        Me.lbl_保険種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_保険種別.Size = New System.Drawing.Size(183, 26)
        Me.lbl_保険種別.TabIndex = 712
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lbl_患者名.TabIndex = 711
        Me.lbl_患者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lbl_患者ID.TabIndex = 710
        Me.lbl_患者ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Label2.TabIndex = 709
        Me.Label2.Text = "患者名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_施術報告傷病名
        '
        Me.lbl_施術報告傷病名.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告傷病名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告傷病名.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告傷病名.Enabled = False
        Me.lbl_施術報告傷病名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告傷病名.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告傷病名.Location = New System.Drawing.Point(46, 228)
        Me.lbl_施術報告傷病名.Name = "lbl_施術報告傷病名"
        Me.lbl_施術報告傷病名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告傷病名.Size = New System.Drawing.Size(28, 42)
        Me.lbl_施術報告傷病名.TabIndex = 716
        Me.lbl_施術報告傷病名.Text = "傷病"
        Me.lbl_施術報告傷病名.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術報告傷病名
        '
        Me.施術報告傷病名.AcceptsReturn = True
        Me.施術報告傷病名.BackColor = System.Drawing.SystemColors.ControlLight
        Me.施術報告傷病名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術報告傷病名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術報告傷病名.Enabled = False
        Me.施術報告傷病名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術報告傷病名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術報告傷病名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術報告傷病名.Location = New System.Drawing.Point(75, 228)
        Me.施術報告傷病名.MaxLength = 0
        Me.施術報告傷病名.Multiline = True
        Me.施術報告傷病名.Name = "施術報告傷病名"
        Me.施術報告傷病名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術報告傷病名.Size = New System.Drawing.Size(434, 44)
        Me.施術報告傷病名.TabIndex = 5
        '
        'lbl_施術報告内容
        '
        Me.lbl_施術報告内容.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告内容.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告内容.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告内容.Enabled = False
        Me.lbl_施術報告内容.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告内容.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告内容.Location = New System.Drawing.Point(46, 271)
        Me.lbl_施術報告内容.Name = "lbl_施術報告内容"
        Me.lbl_施術報告内容.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告内容.Size = New System.Drawing.Size(28, 156)
        Me.lbl_施術報告内容.TabIndex = 718
        Me.lbl_施術報告内容.Text = "施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "容"
        Me.lbl_施術報告内容.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_施術報告頻度
        '
        Me.lbl_施術報告頻度.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告頻度.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告頻度.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告頻度.Enabled = False
        Me.lbl_施術報告頻度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告頻度.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告頻度.Location = New System.Drawing.Point(17, 434)
        Me.lbl_施術報告頻度.Name = "lbl_施術報告頻度"
        Me.lbl_施術報告頻度.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告頻度.Size = New System.Drawing.Size(57, 27)
        Me.lbl_施術報告頻度.TabIndex = 719
        Me.lbl_施術報告頻度.Text = "頻度"
        Me.lbl_施術報告頻度.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(544, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(433, 31)
        Me.Label7.TabIndex = 721
        Me.Label7.Text = "◆ご高診依頼◆"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '高診日
        '
        Me.高診日.AcceptsReturn = True
        Me.高診日.BackColor = System.Drawing.SystemColors.Window
        Me.高診日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.高診日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.高診日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.高診日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.高診日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.高診日.Location = New System.Drawing.Point(861, 154)
        Me.高診日.MaxLength = 2
        Me.高診日.Name = "高診日"
        Me.高診日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.高診日.Size = New System.Drawing.Size(40, 27)
        Me.高診日.TabIndex = 14
        Me.高診日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '高診月
        '
        Me.高診月.AcceptsReturn = True
        Me.高診月.BackColor = System.Drawing.SystemColors.Window
        Me.高診月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.高診月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.高診月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.高診月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.高診月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.高診月.Location = New System.Drawing.Point(790, 154)
        Me.高診月.MaxLength = 2
        Me.高診月.Name = "高診月"
        Me.高診月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.高診月.Size = New System.Drawing.Size(40, 27)
        Me.高診月.TabIndex = 13
        Me.高診月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '高診年
        '
        Me.高診年.AcceptsReturn = True
        Me.高診年.BackColor = System.Drawing.SystemColors.Window
        Me.高診年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.高診年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.高診年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.高診年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.高診年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.高診年.Location = New System.Drawing.Point(719, 154)
        Me.高診年.MaxLength = 2
        Me.高診年.Name = "高診年"
        Me.高診年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.高診年.Size = New System.Drawing.Size(40, 27)
        Me.高診年.TabIndex = 12
        Me.高診年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '高診年号
        '
        Me.高診年号.BackColor = System.Drawing.SystemColors.Window
        Me.高診年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.高診年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.高診年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.高診年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.高診年号.Location = New System.Drawing.Point(651, 154)
        Me.高診年号.Name = "高診年号"
        Me.高診年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.高診年号.Size = New System.Drawing.Size(67, 27)
        Me.高診年号.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(544, 154)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(106, 27)
        Me.Label8.TabIndex = 726
        Me.Label8.Text = "日付"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(762, 161)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(24, 16)
        Me.Label9.TabIndex = 727
        Me.Label9.Text = "年"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(833, 161)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(24, 16)
        Me.Label10.TabIndex = 728
        Me.Label10.Text = "月"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(904, 161)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(24, 16)
        Me.Label11.TabIndex = 729
        Me.Label11.Text = "日"
        '
        '高診症状
        '
        Me.高診症状.AcceptsReturn = True
        Me.高診症状.BackColor = System.Drawing.SystemColors.Window
        Me.高診症状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.高診症状.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.高診症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.高診症状.ForeColor = System.Drawing.SystemColors.WindowText
        Me.高診症状.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.高診症状.Location = New System.Drawing.Point(602, 190)
        Me.高診症状.MaxLength = 0
        Me.高診症状.Multiline = True
        Me.高診症状.Name = "高診症状"
        Me.高診症状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.高診症状.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.高診症状.Size = New System.Drawing.Size(390, 265)
        Me.高診症状.TabIndex = 15
        '
        'lbl_高診症状
        '
        Me.lbl_高診症状.BackColor = System.Drawing.Color.DarkOliveGreen
        Me.lbl_高診症状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_高診症状.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_高診症状.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_高診症状.ForeColor = System.Drawing.Color.White
        Me.lbl_高診症状.Location = New System.Drawing.Point(544, 190)
        Me.lbl_高診症状.Name = "lbl_高診症状"
        Me.lbl_高診症状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_高診症状.Size = New System.Drawing.Size(57, 265)
        Me.lbl_高診症状.TabIndex = 731
        Me.lbl_高診症状.Text = "症" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
    Global.Microsoft.VisualBasic.ChrW(10) & "状"
        Me.lbl_高診症状.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '再同意補足
        '
        Me.再同意補足.AcceptsReturn = True
        Me.再同意補足.BackColor = System.Drawing.SystemColors.Window
        Me.再同意補足.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.再同意補足.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.再同意補足.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.再同意補足.ForeColor = System.Drawing.SystemColors.WindowText
        Me.再同意補足.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.再同意補足.Location = New System.Drawing.Point(602, 550)
        Me.再同意補足.MaxLength = 0
        Me.再同意補足.Multiline = True
        Me.再同意補足.Name = "再同意補足"
        Me.再同意補足.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.再同意補足.Size = New System.Drawing.Size(375, 138)
        Me.再同意補足.TabIndex = 20
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Sienna
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(544, 550)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(57, 138)
        Me.Label13.TabIndex = 742
        Me.Label13.Text = "補" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "足"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '再同意日
        '
        Me.再同意日.AcceptsReturn = True
        Me.再同意日.BackColor = System.Drawing.SystemColors.Window
        Me.再同意日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.再同意日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.再同意日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.再同意日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.再同意日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.再同意日.Location = New System.Drawing.Point(861, 515)
        Me.再同意日.MaxLength = 2
        Me.再同意日.Name = "再同意日"
        Me.再同意日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.再同意日.Size = New System.Drawing.Size(40, 27)
        Me.再同意日.TabIndex = 19
        Me.再同意日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '再同意月
        '
        Me.再同意月.AcceptsReturn = True
        Me.再同意月.BackColor = System.Drawing.SystemColors.Window
        Me.再同意月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.再同意月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.再同意月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.再同意月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.再同意月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.再同意月.Location = New System.Drawing.Point(790, 515)
        Me.再同意月.MaxLength = 2
        Me.再同意月.Name = "再同意月"
        Me.再同意月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.再同意月.Size = New System.Drawing.Size(40, 27)
        Me.再同意月.TabIndex = 18
        Me.再同意月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '再同意年
        '
        Me.再同意年.AcceptsReturn = True
        Me.再同意年.BackColor = System.Drawing.SystemColors.Window
        Me.再同意年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.再同意年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.再同意年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.再同意年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.再同意年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.再同意年.Location = New System.Drawing.Point(719, 515)
        Me.再同意年.MaxLength = 2
        Me.再同意年.Name = "再同意年"
        Me.再同意年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.再同意年.Size = New System.Drawing.Size(40, 27)
        Me.再同意年.TabIndex = 17
        Me.再同意年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '再同意年号
        '
        Me.再同意年号.BackColor = System.Drawing.SystemColors.Window
        Me.再同意年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.再同意年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.再同意年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.再同意年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.再同意年号.Location = New System.Drawing.Point(651, 515)
        Me.再同意年号.Name = "再同意年号"
        Me.再同意年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.再同意年号.Size = New System.Drawing.Size(67, 27)
        Me.再同意年号.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Sienna
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(544, 515)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(106, 27)
        Me.Label14.TabIndex = 737
        Me.Label14.Text = "日付"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(762, 522)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.TabIndex = 738
        Me.Label15.Text = "年"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(833, 522)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 739
        Me.Label16.Text = "月"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(904, 522)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(24, 16)
        Me.Label17.TabIndex = 740
        Me.Label17.Text = "日"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Sienna
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(544, 476)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(434, 31)
        Me.Label19.TabIndex = 732
        Me.Label19.Text = "◆再同意依頼◆"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(405, 249)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(88, 17)
        Me.Label12.TabIndex = 743
        Me.Label12.Text = "全角42(84)"
        Me.Label12.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(393, 368)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(106, 17)
        Me.Label21.TabIndex = 745
        Me.Label21.Text = "全角200(400)"
        Me.Label21.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(399, 581)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(106, 17)
        Me.Label22.TabIndex = 746
        Me.Label22.Text = "全角200(400)"
        Me.Label22.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(861, 435)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(106, 17)
        Me.Label23.TabIndex = 747
        Me.Label23.Text = "全角200(400)"
        Me.Label23.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(408, 664)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(97, 17)
        Me.Label24.TabIndex = 748
        Me.Label24.Text = "全角80(160)"
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(866, 665)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(106, 17)
        Me.Label25.TabIndex = 749
        Me.Label25.Text = "全角125(250)"
        Me.Label25.Visible = False
        '
        '施術報告平均
        '
        Me.施術報告平均.AcceptsReturn = True
        Me.施術報告平均.BackColor = System.Drawing.SystemColors.ControlLight
        Me.施術報告平均.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術報告平均.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術報告平均.Enabled = False
        Me.施術報告平均.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術報告平均.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術報告平均.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.施術報告平均.Location = New System.Drawing.Point(143, 434)
        Me.施術報告平均.MaxLength = 2
        Me.施術報告平均.Name = "施術報告平均"
        Me.施術報告平均.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術報告平均.Size = New System.Drawing.Size(40, 27)
        Me.施術報告平均.TabIndex = 8
        Me.施術報告平均.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label4.Location = New System.Drawing.Point(81, 440)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(144, 16)
        Me.Label4.TabIndex = 754
        Me.Label4.Text = "月平均      　回 "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '報告書シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.施術報告平均)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.再同意補足)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.再同意日)
        Me.Controls.Add(Me.再同意月)
        Me.Controls.Add(Me.再同意年)
        Me.Controls.Add(Me.再同意年号)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lbl_高診症状)
        Me.Controls.Add(Me.高診日)
        Me.Controls.Add(Me.高診月)
        Me.Controls.Add(Me.高診年)
        Me.Controls.Add(Me.高診年号)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_施術報告頻度)
        Me.Controls.Add(Me.lbl_施術報告内容)
        Me.Controls.Add(Me.施術報告傷病名)
        Me.Controls.Add(Me.lbl_施術報告傷病名)
        Me.Controls.Add(Me.施術報告経過)
        Me.Controls.Add(Me.施術報告内容)
        Me.Controls.Add(Me.lbl_施術別)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Panel報告)
        Me.Controls.Add(Me.lbl_施術報告書)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.前回交付月)
        Me.Controls.Add(Me.前回交付年)
        Me.Controls.Add(Me.前回交付年号)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.chk_交付)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.施術報告特記)
        Me.Controls.Add(Me.lbl_施術報告特記)
        Me.Controls.Add(Me.lbl_施術報告経過)
        Me.Controls.Add(Me.lbl_施術報告内容頻度)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_保険証)
        Me.Controls.Add(Me.高診症状)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "報告書シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "報告書シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.Panel報告.ResumeLayout(False)
        Me.Panel報告.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Public WithEvents Btn_印刷 As System.Windows.Forms.Button
    Public WithEvents Btn_患者 As System.Windows.Forms.Button
    Public WithEvents Btn_施術 As System.Windows.Forms.Button
    Public WithEvents Btn_傷病 As System.Windows.Forms.Button
    Public WithEvents Btn_保険証 As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lbl_当月度 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lbl_施術者名 As System.Windows.Forms.ToolStripLabel
    Public WithEvents 施術報告経過 As System.Windows.Forms.TextBox
    Public WithEvents 交付日 As System.Windows.Forms.TextBox
    Public WithEvents 交付月 As System.Windows.Forms.TextBox
    Public WithEvents 交付年 As System.Windows.Forms.TextBox
    Public WithEvents 交付年号 As System.Windows.Forms.ComboBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents 前回交付月 As System.Windows.Forms.TextBox
    Public WithEvents 前回交付年 As System.Windows.Forms.TextBox
    Public WithEvents 前回交付年号 As System.Windows.Forms.ComboBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents chk_交付 As System.Windows.Forms.CheckBox
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents 施術報告特記 As System.Windows.Forms.TextBox
    Public WithEvents lbl_施術報告特記 As System.Windows.Forms.Label
    Public WithEvents lbl_施術報告経過 As System.Windows.Forms.Label
    Public WithEvents lbl_施術報告内容頻度 As System.Windows.Forms.Label
    Public WithEvents 施術報告内容 As System.Windows.Forms.TextBox
    Public WithEvents Btn_報告書 As System.Windows.Forms.Button
    Public WithEvents lbl_施術報告書 As System.Windows.Forms.Label
    Friend WithEvents Panel報告 As System.Windows.Forms.Panel
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents lbl_施術別 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lbl_保険種別 As System.Windows.Forms.Label
    Public WithEvents lbl_患者名 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lbl_施術報告傷病名 As System.Windows.Forms.Label
    Public WithEvents 施術報告傷病名 As System.Windows.Forms.TextBox
    Public WithEvents lbl_施術報告内容 As System.Windows.Forms.Label
    Public WithEvents lbl_施術報告頻度 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents 高診日 As System.Windows.Forms.TextBox
    Public WithEvents 高診月 As System.Windows.Forms.TextBox
    Public WithEvents 高診年 As System.Windows.Forms.TextBox
    Public WithEvents 高診年号 As System.Windows.Forms.ComboBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents 高診症状 As System.Windows.Forms.TextBox
    Public WithEvents lbl_高診症状 As System.Windows.Forms.Label
    Public WithEvents 再同意補足 As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents 再同意日 As System.Windows.Forms.TextBox
    Public WithEvents 再同意月 As System.Windows.Forms.TextBox
    Public WithEvents 再同意年 As System.Windows.Forms.TextBox
    Public WithEvents 再同意年号 As System.Windows.Forms.ComboBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents 施術報告平均 As System.Windows.Forms.TextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
End Class
