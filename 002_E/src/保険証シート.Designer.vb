<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 保険証シート
#Region "Windows フォーム デザイナーによって生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
	MyBase.New()
		'This call is required by the Windows Form Designer.
	InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Windows フォーム デザイナーで必要です。
	Private components As System.ComponentModel.IContainer
	Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
	Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
	Friend WithEvents lbl_当月度 As System.Windows.Forms.ToolStripLabel
	Friend WithEvents lbl_施術者名 As System.Windows.Forms.ToolStripLabel
	Public WithEvents lbl_患者名 As System.Windows.Forms.Label
	Public WithEvents lbl_患者ID As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents lbl_保険種別 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents lbl_まる福 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents lbl_続柄 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents 保険者名 As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents 保険者番号 As System.Windows.Forms.TextBox
	Public WithEvents Btn_保険者番号検索 As System.Windows.Forms.Button
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents 所在地 As System.Windows.Forms.TextBox
	Public WithEvents 記号 As System.Windows.Forms.ComboBox
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents 番号 As System.Windows.Forms.TextBox
	Public WithEvents Opt_男性 As System.Windows.Forms.RadioButton
	Public WithEvents Opt_女性 As System.Windows.Forms.RadioButton
	Public WithEvents 日 As System.Windows.Forms.TextBox
	Public WithEvents 月 As System.Windows.Forms.TextBox
	Public WithEvents 年 As System.Windows.Forms.TextBox
	Public WithEvents 年号 As System.Windows.Forms.ComboBox
	Public WithEvents カナ As System.Windows.Forms.TextBox
	Public WithEvents 氏名 As System.Windows.Forms.TextBox
	Public WithEvents _Label_1 As System.Windows.Forms.Label
	Public WithEvents _Label_19 As System.Windows.Forms.Label
	Public WithEvents _Label_23 As System.Windows.Forms.Label
	Public WithEvents _Label_5 As System.Windows.Forms.Label
	Public WithEvents _Label_11 As System.Windows.Forms.Label
	Public WithEvents _Label_12 As System.Windows.Forms.Label
	Public WithEvents _Label_13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents 資格日 As System.Windows.Forms.TextBox
	Public WithEvents 資格月 As System.Windows.Forms.TextBox
	Public WithEvents 資格年 As System.Windows.Forms.TextBox
	Public WithEvents 資格年号 As System.Windows.Forms.ComboBox
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label17 As System.Windows.Forms.Label
	Public WithEvents 事業所所在地 As System.Windows.Forms.TextBox
	Public WithEvents Label18 As System.Windows.Forms.Label
	Public WithEvents 事業所名称 As System.Windows.Forms.TextBox
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents 住所 As System.Windows.Forms.TextBox
	Public WithEvents Label24 As System.Windows.Forms.Label
	Public WithEvents 住所カナ As System.Windows.Forms.TextBox
	Public WithEvents Label25 As System.Windows.Forms.Label
	Public WithEvents Label26 As System.Windows.Forms.Label
	Public WithEvents 郵便番号 As System.Windows.Forms.TextBox
	Public WithEvents 電話番号 As System.Windows.Forms.TextBox
	Public WithEvents Label27 As System.Windows.Forms.Label
	Public WithEvents 患者_電話番号 As System.Windows.Forms.TextBox
	Public WithEvents Label28 As System.Windows.Forms.Label
	Public WithEvents 患者_郵便番号 As System.Windows.Forms.TextBox
	Public WithEvents Label29 As System.Windows.Forms.Label
	Public WithEvents 患者_住所カナ As System.Windows.Forms.TextBox
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents 患者_住所 As System.Windows.Forms.TextBox
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Friend WithEvents GroupBoxまる福 As System.Windows.Forms.GroupBox
	Public WithEvents 受給者番号 As System.Windows.Forms.TextBox
	Public WithEvents 市町村名 As System.Windows.Forms.TextBox
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents Label21 As System.Windows.Forms.Label
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents 福祉番号 As System.Windows.Forms.TextBox
	Public WithEvents Btn_まる福検索 As System.Windows.Forms.Button
	Public WithEvents Btn_郵便番号 As System.Windows.Forms.Button
	Public WithEvents Btn_患者_郵便番号 As System.Windows.Forms.Button
	Public WithEvents Label19 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents lbl_施術別 As System.Windows.Forms.Label
	Public WithEvents Label59 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents 後高_市町村名 As System.Windows.Forms.TextBox
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Btn_報告書 As System.Windows.Forms.Button
	Public WithEvents Btn_印刷 As System.Windows.Forms.Button
	Public WithEvents Btn_患者 As System.Windows.Forms.Button
	Public WithEvents Btn_施術 As System.Windows.Forms.Button
	Public WithEvents Btn_傷病 As System.Windows.Forms.Button
	Public WithEvents Btn_保険証 As System.Windows.Forms.Button
    Public WithEvents Label37 As Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(保険証シート))
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_まる福 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_続柄 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.保険者名 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.保険者番号 = New System.Windows.Forms.TextBox()
        Me.Btn_保険者番号検索 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.所在地 = New System.Windows.Forms.TextBox()
        Me.記号 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.番号 = New System.Windows.Forms.TextBox()
        Me.Opt_男性 = New System.Windows.Forms.RadioButton()
        Me.Opt_女性 = New System.Windows.Forms.RadioButton()
        Me.日 = New System.Windows.Forms.TextBox()
        Me.月 = New System.Windows.Forms.TextBox()
        Me.年 = New System.Windows.Forms.TextBox()
        Me.年号 = New System.Windows.Forms.ComboBox()
        Me.カナ = New System.Windows.Forms.TextBox()
        Me.氏名 = New System.Windows.Forms.TextBox()
        Me._Label_1 = New System.Windows.Forms.Label()
        Me._Label_19 = New System.Windows.Forms.Label()
        Me._Label_23 = New System.Windows.Forms.Label()
        Me._Label_5 = New System.Windows.Forms.Label()
        Me._Label_11 = New System.Windows.Forms.Label()
        Me._Label_12 = New System.Windows.Forms.Label()
        Me._Label_13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.資格日 = New System.Windows.Forms.TextBox()
        Me.資格月 = New System.Windows.Forms.TextBox()
        Me.資格年 = New System.Windows.Forms.TextBox()
        Me.資格年号 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.事業所所在地 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.事業所名称 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.住所 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.住所カナ = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.郵便番号 = New System.Windows.Forms.TextBox()
        Me.電話番号 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.患者_電話番号 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.患者_郵便番号 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.患者_住所カナ = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.患者_住所 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBoxまる福 = New System.Windows.Forms.GroupBox()
        Me.Btn_まる福検索 = New System.Windows.Forms.Button()
        Me.受給者番号 = New System.Windows.Forms.TextBox()
        Me.市町村名 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.福祉番号 = New System.Windows.Forms.TextBox()
        Me.Btn_郵便番号 = New System.Windows.Forms.Button()
        Me.Btn_患者_郵便番号 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lbl_施術別 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.後高_市町村名 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ToolStrip見出.SuspendLayout()
        Me.GroupBoxまる福.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.lbl_施術者名})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 0
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(172, 37)
        Me.ToolStripLabel1.Text = "保険証シート"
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
        Me.lbl_患者名.TabIndex = 560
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
        Me.lbl_患者ID.TabIndex = 559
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
        Me.Label2.TabIndex = 558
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
        Me.Label1.TabIndex = 557
        Me.Label1.Text = "患者ID"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lbl_保険種別.TabIndex = 565
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SteelBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(169, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(90, 26)
        Me.Label5.TabIndex = 564
        Me.Label5.Text = "保険種別"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_まる福
        '
        Me.lbl_まる福.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_まる福.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_まる福.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_まる福.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_まる福.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_まる福.Location = New System.Drawing.Point(108, 104)
        Me.lbl_まる福.Name = "lbl_まる福"
        Me.lbl_まる福.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_まる福.Size = New System.Drawing.Size(212, 26)
        Me.lbl_まる福.TabIndex = 567
        Me.lbl_まる福.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.SteelBlue
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(17, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(90, 26)
        Me.Label6.TabIndex = 566
        Me.Label6.Text = "公費負担"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_続柄
        '
        Me.lbl_続柄.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_続柄.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_続柄.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_続柄.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_続柄.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_続柄.Location = New System.Drawing.Point(392, 104)
        Me.lbl_続柄.Name = "lbl_続柄"
        Me.lbl_続柄.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_続柄.Size = New System.Drawing.Size(51, 26)
        Me.lbl_続柄.TabIndex = 569
        Me.lbl_続柄.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.SteelBlue
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(321, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(70, 26)
        Me.Label8.TabIndex = 568
        Me.Label8.Text = "続柄"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(17, 180)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(121, 43)
        Me.Label10.TabIndex = 573
        Me.Label10.Text = "保険者名"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '保険者名
        '
        Me.保険者名.AcceptsReturn = True
        Me.保険者名.BackColor = System.Drawing.SystemColors.Window
        Me.保険者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.保険者名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.保険者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.保険者名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.保険者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.保険者名.Location = New System.Drawing.Point(139, 180)
        Me.保険者名.MaxLength = 0
        Me.保険者名.Multiline = True
        Me.保険者名.Name = "保険者名"
        Me.保険者名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.保険者名.Size = New System.Drawing.Size(306, 43)
        Me.保険者名.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(121, 26)
        Me.Label4.TabIndex = 572
        Me.Label4.Text = "保険者番号"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '保険者番号
        '
        Me.保険者番号.AcceptsReturn = True
        Me.保険者番号.BackColor = System.Drawing.SystemColors.Window
        Me.保険者番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.保険者番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.保険者番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.保険者番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.保険者番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.保険者番号.Location = New System.Drawing.Point(139, 153)
        Me.保険者番号.MaxLength = 10
        Me.保険者番号.Name = "保険者番号"
        Me.保険者番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.保険者番号.Size = New System.Drawing.Size(108, 26)
        Me.保険者番号.TabIndex = 0
        '
        'Btn_保険者番号検索
        '
        Me.Btn_保険者番号検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_保険者番号検索.CausesValidation = False
        Me.Btn_保険者番号検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_保険者番号検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_保険者番号検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_保険者番号検索.Image = CType(resources.GetObject("Btn_保険者番号検索.Image"), System.Drawing.Image)
        Me.Btn_保険者番号検索.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_保険者番号検索.Location = New System.Drawing.Point(247, 140)
        Me.Btn_保険者番号検索.Name = "Btn_保険者番号検索"
        Me.Btn_保険者番号検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_保険者番号検索.Size = New System.Drawing.Size(109, 40)
        Me.Btn_保険者番号検索.TabIndex = 1
        Me.Btn_保険者番号検索.TabStop = False
        Me.Btn_保険者番号検索.Text = "検索 （F1）"
        Me.Btn_保険者番号検索.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保険者番号検索.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(17, 251)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(121, 62)
        Me.Label7.TabIndex = 576
        Me.Label7.Text = "所在地"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '所在地
        '
        Me.所在地.AcceptsReturn = True
        Me.所在地.BackColor = System.Drawing.SystemColors.Window
        Me.所在地.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.所在地.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.所在地.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.所在地.ForeColor = System.Drawing.SystemColors.WindowText
        Me.所在地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.所在地.Location = New System.Drawing.Point(139, 251)
        Me.所在地.MaxLength = 0
        Me.所在地.Multiline = True
        Me.所在地.Name = "所在地"
        Me.所在地.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.所在地.Size = New System.Drawing.Size(306, 62)
        Me.所在地.TabIndex = 4
        '
        '記号
        '
        Me.記号.BackColor = System.Drawing.SystemColors.Window
        Me.記号.Cursor = System.Windows.Forms.Cursors.Default
        Me.記号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.記号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.記号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.記号.Location = New System.Drawing.Point(139, 329)
        Me.記号.Name = "記号"
        Me.記号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.記号.Size = New System.Drawing.Size(122, 27)
        Me.記号.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(17, 329)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(121, 27)
        Me.Label9.TabIndex = 578
        Me.Label9.Text = "記　号"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(17, 357)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(121, 26)
        Me.Label11.TabIndex = 579
        Me.Label11.Text = "番　号"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '番号
        '
        Me.番号.AcceptsReturn = True
        Me.番号.BackColor = System.Drawing.SystemColors.Window
        Me.番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.番号.Location = New System.Drawing.Point(139, 357)
        Me.番号.MaxLength = 0
        Me.番号.Name = "番号"
        Me.番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.番号.Size = New System.Drawing.Size(208, 26)
        Me.番号.TabIndex = 6
        '
        'Opt_男性
        '
        Me.Opt_男性.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_男性.Checked = True
        Me.Opt_男性.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_男性.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_男性.ForeColor = System.Drawing.Color.MediumBlue
        Me.Opt_男性.Location = New System.Drawing.Point(144, 458)
        Me.Opt_男性.Name = "Opt_男性"
        Me.Opt_男性.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_男性.Size = New System.Drawing.Size(70, 24)
        Me.Opt_男性.TabIndex = 9
        Me.Opt_男性.TabStop = True
        Me.Opt_男性.Text = "男性"
        Me.Opt_男性.UseVisualStyleBackColor = False
        '
        'Opt_女性
        '
        Me.Opt_女性.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_女性.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_女性.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_女性.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_女性.Location = New System.Drawing.Point(222, 458)
        Me.Opt_女性.Name = "Opt_女性"
        Me.Opt_女性.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_女性.Size = New System.Drawing.Size(70, 24)
        Me.Opt_女性.TabIndex = 10
        Me.Opt_女性.Text = "女性"
        Me.Opt_女性.UseVisualStyleBackColor = False
        '
        '日
        '
        Me.日.AcceptsReturn = True
        Me.日.BackColor = System.Drawing.SystemColors.Window
        Me.日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.日.Location = New System.Drawing.Point(327, 484)
        Me.日.MaxLength = 2
        Me.日.Name = "日"
        Me.日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.日.Size = New System.Drawing.Size(35, 27)
        Me.日.TabIndex = 14
        Me.日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '月
        '
        Me.月.AcceptsReturn = True
        Me.月.BackColor = System.Drawing.SystemColors.Window
        Me.月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.月.Location = New System.Drawing.Point(267, 484)
        Me.月.MaxLength = 2
        Me.月.Name = "月"
        Me.月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.月.Size = New System.Drawing.Size(35, 27)
        Me.月.TabIndex = 13
        Me.月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '年
        '
        Me.年.AcceptsReturn = True
        Me.年.BackColor = System.Drawing.SystemColors.Window
        Me.年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.年.Location = New System.Drawing.Point(207, 484)
        Me.年.MaxLength = 2
        Me.年.Name = "年"
        Me.年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.年.Size = New System.Drawing.Size(35, 27)
        Me.年.TabIndex = 12
        Me.年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '年号
        '
        Me.年号.BackColor = System.Drawing.SystemColors.Window
        Me.年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.年号.Location = New System.Drawing.Point(139, 484)
        Me.年号.Name = "年号"
        Me.年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.年号.Size = New System.Drawing.Size(67, 27)
        Me.年号.TabIndex = 11
        '
        'カナ
        '
        Me.カナ.AcceptsReturn = True
        Me.カナ.BackColor = System.Drawing.SystemColors.Window
        Me.カナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.カナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.カナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.カナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.カナ.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.カナ.Location = New System.Drawing.Point(139, 430)
        Me.カナ.MaxLength = 0
        Me.カナ.Name = "カナ"
        Me.カナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.カナ.Size = New System.Drawing.Size(253, 26)
        Me.カナ.TabIndex = 8
        '
        '氏名
        '
        Me.氏名.AcceptsReturn = True
        Me.氏名.BackColor = System.Drawing.SystemColors.Window
        Me.氏名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.氏名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.氏名.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.氏名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.氏名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.氏名.Location = New System.Drawing.Point(139, 398)
        Me.氏名.MaxLength = 0
        Me.氏名.Name = "氏名"
        Me.氏名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.氏名.Size = New System.Drawing.Size(253, 31)
        Me.氏名.TabIndex = 7
        '
        '_Label_1
        '
        Me._Label_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_1.ForeColor = System.Drawing.Color.White
        Me._Label_1.Location = New System.Drawing.Point(46, 398)
        Me._Label_1.Name = "_Label_1"
        Me._Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_1.Size = New System.Drawing.Size(92, 31)
        Me._Label_1.TabIndex = 589
        Me._Label_1.Text = "氏名"
        Me._Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label_19
        '
        Me._Label_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_19.ForeColor = System.Drawing.Color.White
        Me._Label_19.Location = New System.Drawing.Point(46, 430)
        Me._Label_19.Name = "_Label_19"
        Me._Label_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_19.Size = New System.Drawing.Size(92, 26)
        Me._Label_19.TabIndex = 590
        Me._Label_19.Text = "フリガナ"
        Me._Label_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label_23
        '
        Me._Label_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_23.ForeColor = System.Drawing.Color.White
        Me._Label_23.Location = New System.Drawing.Point(46, 457)
        Me._Label_23.Name = "_Label_23"
        Me._Label_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_23.Size = New System.Drawing.Size(92, 26)
        Me._Label_23.TabIndex = 591
        Me._Label_23.Text = "性別"
        Me._Label_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label_5
        '
        Me._Label_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_5.ForeColor = System.Drawing.Color.White
        Me._Label_5.Location = New System.Drawing.Point(46, 484)
        Me._Label_5.Name = "_Label_5"
        Me._Label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_5.Size = New System.Drawing.Size(92, 26)
        Me._Label_5.TabIndex = 592
        Me._Label_5.Text = "生年月日"
        Me._Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label_11
        '
        Me._Label_11.AutoSize = True
        Me._Label_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_11.Location = New System.Drawing.Point(243, 492)
        Me._Label_11.Name = "_Label_11"
        Me._Label_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_11.Size = New System.Drawing.Size(24, 16)
        Me._Label_11.TabIndex = 593
        Me._Label_11.Text = "年"
        '
        '_Label_12
        '
        Me._Label_12.AutoSize = True
        Me._Label_12.BackColor = System.Drawing.SystemColors.Control
        Me._Label_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_12.Location = New System.Drawing.Point(303, 492)
        Me._Label_12.Name = "_Label_12"
        Me._Label_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_12.Size = New System.Drawing.Size(24, 16)
        Me._Label_12.TabIndex = 594
        Me._Label_12.Text = "月"
        '
        '_Label_13
        '
        Me._Label_13.AutoSize = True
        Me._Label_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_13.Location = New System.Drawing.Point(363, 492)
        Me._Label_13.Name = "_Label_13"
        Me._Label_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_13.Size = New System.Drawing.Size(40, 16)
        Me._Label_13.TabIndex = 595
        Me._Label_13.Text = "日生"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(17, 398)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(28, 112)
        Me.Label12.TabIndex = 596
        Me.Label12.Text = "被" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "険" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '資格日
        '
        Me.資格日.AcceptsReturn = True
        Me.資格日.BackColor = System.Drawing.SystemColors.Window
        Me.資格日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.資格日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.資格日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.資格日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.資格日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.資格日.Location = New System.Drawing.Point(327, 526)
        Me.資格日.MaxLength = 2
        Me.資格日.Name = "資格日"
        Me.資格日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.資格日.Size = New System.Drawing.Size(35, 27)
        Me.資格日.TabIndex = 18
        Me.資格日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '資格月
        '
        Me.資格月.AcceptsReturn = True
        Me.資格月.BackColor = System.Drawing.SystemColors.Window
        Me.資格月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.資格月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.資格月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.資格月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.資格月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.資格月.Location = New System.Drawing.Point(267, 526)
        Me.資格月.MaxLength = 2
        Me.資格月.Name = "資格月"
        Me.資格月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.資格月.Size = New System.Drawing.Size(35, 27)
        Me.資格月.TabIndex = 17
        Me.資格月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '資格年
        '
        Me.資格年.AcceptsReturn = True
        Me.資格年.BackColor = System.Drawing.SystemColors.Window
        Me.資格年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.資格年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.資格年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.資格年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.資格年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.資格年.Location = New System.Drawing.Point(207, 526)
        Me.資格年.MaxLength = 2
        Me.資格年.Name = "資格年"
        Me.資格年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.資格年.Size = New System.Drawing.Size(35, 27)
        Me.資格年.TabIndex = 16
        Me.資格年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '資格年号
        '
        Me.資格年号.BackColor = System.Drawing.SystemColors.Window
        Me.資格年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.資格年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.資格年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.資格年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.資格年号.Location = New System.Drawing.Point(139, 526)
        Me.資格年号.Name = "資格年号"
        Me.資格年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.資格年号.Size = New System.Drawing.Size(67, 27)
        Me.資格年号.TabIndex = 15
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(17, 526)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(121, 27)
        Me.Label13.TabIndex = 601
        Me.Label13.Text = "資格取得"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(243, 534)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(24, 16)
        Me.Label14.TabIndex = 602
        Me.Label14.Text = "年"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(303, 534)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.TabIndex = 603
        Me.Label15.Text = "月"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(363, 534)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 604
        Me.Label16.Text = "日"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(17, 612)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(121, 62)
        Me.Label17.TabIndex = 608
        Me.Label17.Text = "事業所所在地"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '事業所所在地
        '
        Me.事業所所在地.AcceptsReturn = True
        Me.事業所所在地.BackColor = System.Drawing.SystemColors.Window
        Me.事業所所在地.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.事業所所在地.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.事業所所在地.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.事業所所在地.ForeColor = System.Drawing.SystemColors.WindowText
        Me.事業所所在地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.事業所所在地.Location = New System.Drawing.Point(139, 612)
        Me.事業所所在地.MaxLength = 0
        Me.事業所所在地.Multiline = True
        Me.事業所所在地.Name = "事業所所在地"
        Me.事業所所在地.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.事業所所在地.Size = New System.Drawing.Size(306, 62)
        Me.事業所所在地.TabIndex = 20
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(17, 568)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(121, 43)
        Me.Label18.TabIndex = 606
        Me.Label18.Text = "事業所名称"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '事業所名称
        '
        Me.事業所名称.AcceptsReturn = True
        Me.事業所名称.BackColor = System.Drawing.SystemColors.Window
        Me.事業所名称.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.事業所名称.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.事業所名称.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.事業所名称.ForeColor = System.Drawing.SystemColors.WindowText
        Me.事業所名称.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.事業所名称.Location = New System.Drawing.Point(139, 568)
        Me.事業所名称.MaxLength = 0
        Me.事業所名称.Multiline = True
        Me.事業所名称.Name = "事業所名称"
        Me.事業所名称.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.事業所名称.Size = New System.Drawing.Size(306, 43)
        Me.事業所名称.TabIndex = 19
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(500, 297)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(28, 179)
        Me.Label23.TabIndex = 616
        Me.Label23.Text = "被" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "保" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "険" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '住所
        '
        Me.住所.AcceptsReturn = True
        Me.住所.BackColor = System.Drawing.SystemColors.Window
        Me.住所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.住所.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.住所.ForeColor = System.Drawing.SystemColors.WindowText
        Me.住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.住所.Location = New System.Drawing.Point(622, 324)
        Me.住所.MaxLength = 0
        Me.住所.Multiline = True
        Me.住所.Name = "住所"
        Me.住所.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.住所.Size = New System.Drawing.Size(347, 62)
        Me.住所.TabIndex = 24
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(529, 324)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(92, 62)
        Me.Label24.TabIndex = 618
        Me.Label24.Text = "住所"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '住所カナ
        '
        Me.住所カナ.AcceptsReturn = True
        Me.住所カナ.BackColor = System.Drawing.SystemColors.Window
        Me.住所カナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.住所カナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.住所カナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.住所カナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.住所カナ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.住所カナ.Location = New System.Drawing.Point(622, 387)
        Me.住所カナ.MaxLength = 0
        Me.住所カナ.Multiline = True
        Me.住所カナ.Name = "住所カナ"
        Me.住所カナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.住所カナ.Size = New System.Drawing.Size(347, 62)
        Me.住所カナ.TabIndex = 25
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(529, 387)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(92, 62)
        Me.Label25.TabIndex = 620
        Me.Label25.Text = "フリガナ"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(529, 297)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(92, 26)
        Me.Label26.TabIndex = 621
        Me.Label26.Text = "郵便番号"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '郵便番号
        '
        Me.郵便番号.AcceptsReturn = True
        Me.郵便番号.BackColor = System.Drawing.SystemColors.Window
        Me.郵便番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.郵便番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.郵便番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.郵便番号.Location = New System.Drawing.Point(622, 297)
        Me.郵便番号.MaxLength = 8
        Me.郵便番号.Name = "郵便番号"
        Me.郵便番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.郵便番号.Size = New System.Drawing.Size(87, 26)
        Me.郵便番号.TabIndex = 22
        '
        '電話番号
        '
        Me.電話番号.AcceptsReturn = True
        Me.電話番号.BackColor = System.Drawing.SystemColors.Window
        Me.電話番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.電話番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.電話番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.電話番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.電話番号.Location = New System.Drawing.Point(622, 450)
        Me.電話番号.MaxLength = 20
        Me.電話番号.Name = "電話番号"
        Me.電話番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.電話番号.Size = New System.Drawing.Size(208, 26)
        Me.電話番号.TabIndex = 26
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(529, 450)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(92, 26)
        Me.Label27.TabIndex = 623
        Me.Label27.Text = "電話番号"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '患者_電話番号
        '
        Me.患者_電話番号.AcceptsReturn = True
        Me.患者_電話番号.BackColor = System.Drawing.SystemColors.Window
        Me.患者_電話番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.患者_電話番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.患者_電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.患者_電話番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.患者_電話番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.患者_電話番号.Location = New System.Drawing.Point(622, 648)
        Me.患者_電話番号.MaxLength = 20
        Me.患者_電話番号.Name = "患者_電話番号"
        Me.患者_電話番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.患者_電話番号.Size = New System.Drawing.Size(208, 26)
        Me.患者_電話番号.TabIndex = 31
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(529, 648)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(92, 26)
        Me.Label28.TabIndex = 632
        Me.Label28.Text = "電話番号"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '患者_郵便番号
        '
        Me.患者_郵便番号.AcceptsReturn = True
        Me.患者_郵便番号.BackColor = System.Drawing.SystemColors.Window
        Me.患者_郵便番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.患者_郵便番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.患者_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.患者_郵便番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.患者_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.患者_郵便番号.Location = New System.Drawing.Point(622, 495)
        Me.患者_郵便番号.MaxLength = 8
        Me.患者_郵便番号.Name = "患者_郵便番号"
        Me.患者_郵便番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.患者_郵便番号.Size = New System.Drawing.Size(87, 26)
        Me.患者_郵便番号.TabIndex = 27
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(529, 495)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(92, 26)
        Me.Label29.TabIndex = 630
        Me.Label29.Text = "郵便番号"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '患者_住所カナ
        '
        Me.患者_住所カナ.AcceptsReturn = True
        Me.患者_住所カナ.BackColor = System.Drawing.SystemColors.Window
        Me.患者_住所カナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.患者_住所カナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.患者_住所カナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.患者_住所カナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.患者_住所カナ.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.患者_住所カナ.Location = New System.Drawing.Point(622, 585)
        Me.患者_住所カナ.MaxLength = 0
        Me.患者_住所カナ.Multiline = True
        Me.患者_住所カナ.Name = "患者_住所カナ"
        Me.患者_住所カナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.患者_住所カナ.Size = New System.Drawing.Size(347, 62)
        Me.患者_住所カナ.TabIndex = 30
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(529, 585)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(92, 62)
        Me.Label30.TabIndex = 629
        Me.Label30.Text = "フリガナ"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '患者_住所
        '
        Me.患者_住所.AcceptsReturn = True
        Me.患者_住所.BackColor = System.Drawing.SystemColors.Window
        Me.患者_住所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.患者_住所.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.患者_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.患者_住所.ForeColor = System.Drawing.SystemColors.WindowText
        Me.患者_住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.患者_住所.Location = New System.Drawing.Point(622, 522)
        Me.患者_住所.MaxLength = 0
        Me.患者_住所.Multiline = True
        Me.患者_住所.Name = "患者_住所"
        Me.患者_住所.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.患者_住所.Size = New System.Drawing.Size(347, 62)
        Me.患者_住所.TabIndex = 29
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(529, 522)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(92, 62)
        Me.Label31.TabIndex = 627
        Me.Label31.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "住所"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(500, 495)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(28, 179)
        Me.Label32.TabIndex = 625
        Me.Label32.Text = "施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "し" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "た" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "場" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "所"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxまる福
        '
        Me.GroupBoxまる福.BackColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBoxまる福.Controls.Add(Me.Btn_まる福検索)
        Me.GroupBoxまる福.Controls.Add(Me.受給者番号)
        Me.GroupBoxまる福.Controls.Add(Me.市町村名)
        Me.GroupBoxまる福.Controls.Add(Me.Label22)
        Me.GroupBoxまる福.Controls.Add(Me.Label21)
        Me.GroupBoxまる福.Controls.Add(Me.Label20)
        Me.GroupBoxまる福.Controls.Add(Me.福祉番号)
        Me.GroupBoxまる福.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBoxまる福.ForeColor = System.Drawing.Color.Navy
        Me.GroupBoxまる福.Location = New System.Drawing.Point(492, 150)
        Me.GroupBoxまる福.Name = "GroupBoxまる福"
        Me.GroupBoxまる福.Size = New System.Drawing.Size(485, 100)
        Me.GroupBoxまる福.TabIndex = 21
        Me.GroupBoxまる福.TabStop = False
        '
        'Btn_まる福検索
        '
        Me.Btn_まる福検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_まる福検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_まる福検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_まる福検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_まる福検索.Image = CType(resources.GetObject("Btn_まる福検索.Image"), System.Drawing.Image)
        Me.Btn_まる福検索.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_まる福検索.Location = New System.Drawing.Point(261, 2)
        Me.Btn_まる福検索.Name = "Btn_まる福検索"
        Me.Btn_まる福検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_まる福検索.Size = New System.Drawing.Size(109, 40)
        Me.Btn_まる福検索.TabIndex = 1
        Me.Btn_まる福検索.TabStop = False
        Me.Btn_まる福検索.Text = "検索 （F1）"
        Me.Btn_まる福検索.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_まる福検索.UseVisualStyleBackColor = False
        '
        '受給者番号
        '
        Me.受給者番号.AcceptsReturn = True
        Me.受給者番号.BackColor = System.Drawing.SystemColors.Window
        Me.受給者番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.受給者番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.受給者番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.受給者番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.受給者番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.受給者番号.Location = New System.Drawing.Point(172, 69)
        Me.受給者番号.MaxLength = 0
        Me.受給者番号.Name = "受給者番号"
        Me.受給者番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.受給者番号.Size = New System.Drawing.Size(119, 26)
        Me.受給者番号.TabIndex = 3
        '
        '市町村名
        '
        Me.市町村名.AcceptsReturn = True
        Me.市町村名.BackColor = System.Drawing.SystemColors.Window
        Me.市町村名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.市町村名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.市町村名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.市町村名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.市町村名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.市町村名.Location = New System.Drawing.Point(172, 42)
        Me.市町村名.MaxLength = 0
        Me.市町村名.Name = "市町村名"
        Me.市町村名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.市町村名.Size = New System.Drawing.Size(306, 26)
        Me.市町村名.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(8, 69)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(163, 26)
        Me.Label22.TabIndex = 619
        Me.Label22.Text = "受給者番号"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(8, 42)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(163, 26)
        Me.Label21.TabIndex = 618
        Me.Label21.Text = "発行機関／市町村名"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(8, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(163, 26)
        Me.Label20.TabIndex = 617
        Me.Label20.Text = "福祉番号"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '福祉番号
        '
        Me.福祉番号.AcceptsReturn = True
        Me.福祉番号.BackColor = System.Drawing.SystemColors.Window
        Me.福祉番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.福祉番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.福祉番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.福祉番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.福祉番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.福祉番号.Location = New System.Drawing.Point(172, 15)
        Me.福祉番号.MaxLength = 8
        Me.福祉番号.Name = "福祉番号"
        Me.福祉番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.福祉番号.Size = New System.Drawing.Size(89, 26)
        Me.福祉番号.TabIndex = 0
        '
        'Btn_郵便番号
        '
        Me.Btn_郵便番号.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_郵便番号.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_郵便番号.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_郵便番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_郵便番号.Image = CType(resources.GetObject("Btn_郵便番号.Image"), System.Drawing.Image)
        Me.Btn_郵便番号.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_郵便番号.Location = New System.Drawing.Point(709, 284)
        Me.Btn_郵便番号.Name = "Btn_郵便番号"
        Me.Btn_郵便番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_郵便番号.Size = New System.Drawing.Size(109, 40)
        Me.Btn_郵便番号.TabIndex = 23
        Me.Btn_郵便番号.TabStop = False
        Me.Btn_郵便番号.Text = "検索 （F1）"
        Me.Btn_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_郵便番号.UseVisualStyleBackColor = False
        '
        'Btn_患者_郵便番号
        '
        Me.Btn_患者_郵便番号.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_患者_郵便番号.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_患者_郵便番号.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_患者_郵便番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_患者_郵便番号.Image = CType(resources.GetObject("Btn_患者_郵便番号.Image"), System.Drawing.Image)
        Me.Btn_患者_郵便番号.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_患者_郵便番号.Location = New System.Drawing.Point(709, 482)
        Me.Btn_患者_郵便番号.Name = "Btn_患者_郵便番号"
        Me.Btn_患者_郵便番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_患者_郵便番号.Size = New System.Drawing.Size(109, 40)
        Me.Btn_患者_郵便番号.TabIndex = 28
        Me.Btn_患者_郵便番号.TabStop = False
        Me.Btn_患者_郵便番号.Text = "検索 （F1）"
        Me.Btn_患者_郵便番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_患者_郵便番号.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(494, 133)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(72, 16)
        Me.Label19.TabIndex = 678
        Me.Label19.Text = "福祉医療"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(482, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(508, 124)
        Me.Label33.TabIndex = 677
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_施術別
        '
        Me.lbl_施術別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術別.Location = New System.Drawing.Point(392, 77)
        Me.lbl_施術別.Name = "lbl_施術別"
        Me.lbl_施術別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術別.Size = New System.Drawing.Size(51, 26)
        Me.lbl_施術別.TabIndex = 680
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
        Me.Label59.Size = New System.Drawing.Size(70, 26)
        Me.Label59.TabIndex = 679
        Me.Label59.Text = "施術別"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(498, 677)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(488, 13)
        Me.Label3.TabIndex = 681
        Me.Label3.Text = "※被保険者住所（保険証住所）と異なる場合に入力します（入居施設や住所地特例など）"
        '
        '後高_市町村名
        '
        Me.後高_市町村名.AcceptsReturn = True
        Me.後高_市町村名.BackColor = System.Drawing.SystemColors.Window
        Me.後高_市町村名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.後高_市町村名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.後高_市町村名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.後高_市町村名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.後高_市町村名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.後高_市町村名.Location = New System.Drawing.Point(139, 224)
        Me.後高_市町村名.MaxLength = 0
        Me.後高_市町村名.Name = "後高_市町村名"
        Me.後高_市町村名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.後高_市町村名.Size = New System.Drawing.Size(208, 26)
        Me.後高_市町村名.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(17, 224)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(121, 26)
        Me.Label34.TabIndex = 683
        Me.Label34.Text = "市町村名"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(348, 230)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(128, 15)
        Me.Label35.TabIndex = 684
        Me.Label35.Text = "（後期高齢者のみ）"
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
        Me.Btn_報告書.TabIndex = 35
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
        Me.Btn_印刷.TabIndex = 37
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
        Me.Btn_患者.TabIndex = 32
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
        Me.Btn_施術.TabIndex = 36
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
        Me.Btn_傷病.TabIndex = 33
        Me.Btn_傷病.TabStop = False
        Me.Btn_傷病.Text = "傷 病" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F6"
        Me.Btn_傷病.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_傷病.UseVisualStyleBackColor = False
        '
        'Btn_保険証
        '
        Me.Btn_保険証.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_保険証.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_保険証.Enabled = False
        Me.Btn_保険証.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_保険証.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_保険証.Image = CType(resources.GetObject("Btn_保険証.Image"), System.Drawing.Image)
        Me.Btn_保険証.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_保険証.Location = New System.Drawing.Point(649, 41)
        Me.Btn_保険証.Name = "Btn_保険証"
        Me.Btn_保険証.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_保険証.Size = New System.Drawing.Size(87, 53)
        Me.Btn_保険証.TabIndex = 34
        Me.Btn_保険証.TabStop = False
        Me.Btn_保険証.Text = "保険証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F7"
        Me.Btn_保険証.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保険証.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(535, 565)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(83, 15)
        Me.Label37.TabIndex = 724
        Me.Label37.Text = "（施設名等）"
        '
        '保険証シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_保険証)
        Me.Controls.Add(Me.後高_市町村名)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_施術別)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Btn_患者_郵便番号)
        Me.Controls.Add(Me.Btn_郵便番号)
        Me.Controls.Add(Me.GroupBoxまる福)
        Me.Controls.Add(Me.患者_電話番号)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.患者_郵便番号)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.患者_住所カナ)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.患者_住所)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.電話番号)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.郵便番号)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.住所カナ)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.住所)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.事業所所在地)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.事業所名称)
        Me.Controls.Add(Me.資格日)
        Me.Controls.Add(Me.資格月)
        Me.Controls.Add(Me.資格年)
        Me.Controls.Add(Me.資格年号)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Opt_男性)
        Me.Controls.Add(Me.Opt_女性)
        Me.Controls.Add(Me.日)
        Me.Controls.Add(Me.月)
        Me.Controls.Add(Me.年)
        Me.Controls.Add(Me.年号)
        Me.Controls.Add(Me.カナ)
        Me.Controls.Add(Me.氏名)
        Me.Controls.Add(Me._Label_1)
        Me.Controls.Add(Me._Label_19)
        Me.Controls.Add(Me._Label_23)
        Me.Controls.Add(Me._Label_5)
        Me.Controls.Add(Me._Label_11)
        Me.Controls.Add(Me._Label_12)
        Me.Controls.Add(Me._Label_13)
        Me.Controls.Add(Me.番号)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.記号)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.所在地)
        Me.Controls.Add(Me.Btn_保険者番号検索)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.保険者名)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.保険者番号)
        Me.Controls.Add(Me.lbl_続柄)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_まる福)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label35)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "保険証シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "保険証シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.GroupBoxまる福.ResumeLayout(False)
        Me.GroupBoxまる福.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
