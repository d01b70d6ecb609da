Partial Class 日計表
	Inherits System.Windows.Forms.Form

	'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
	'Windows フォーム デザイナーを使用して変更できます。  
	'コード エディターを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(日計表))
		Me.StatusStrip = New System.Windows.Forms.StatusStrip()
		Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
		Me.mPanel = New System.Windows.Forms.Panel()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.lbl_患者ID13 = New System.Windows.Forms.Label()
		Me.lbl_患者ID14 = New System.Windows.Forms.Label()
		Me.lbl_患者ID12 = New System.Windows.Forms.Label()
		Me.lbl_患者ID11 = New System.Windows.Forms.Label()
		Me.lbl_患者ID10 = New System.Windows.Forms.Label()
		Me.lbl_患者ID08 = New System.Windows.Forms.Label()
		Me.lbl_患者ID09 = New System.Windows.Forms.Label()
		Me.lbl_患者ID07 = New System.Windows.Forms.Label()
		Me.lbl_患者ID06 = New System.Windows.Forms.Label()
		Me.lbl_患者ID05 = New System.Windows.Forms.Label()
		Me.lbl_患者ID03 = New System.Windows.Forms.Label()
		Me.lbl_患者ID04 = New System.Windows.Forms.Label()
		Me.lbl_患者ID02 = New System.Windows.Forms.Label()
		Me.lbl_患者ID01 = New System.Windows.Forms.Label()
		Me.lbl_患者ID00 = New System.Windows.Forms.Label()
		Me.txt_合計金額14 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額13 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額12 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額11 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額10 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額09 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額08 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額07 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額06 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額05 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額04 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額03 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額02 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額01 = New System.Windows.Forms.TextBox()
		Me.txt_合計金額00 = New System.Windows.Forms.TextBox()
		Me.lbl_G保険 = New System.Windows.Forms.Label()
		Me.lbl_G保険外 = New System.Windows.Forms.Label()
		Me.txt_給付割合00 = New System.Windows.Forms.TextBox()
		Me.VScrollBar = New System.Windows.Forms.VScrollBar()
		Me.Label31 = New System.Windows.Forms.Label()
		Me.Label26 = New System.Windows.Forms.Label()
		Me.Label24 = New System.Windows.Forms.Label()
		Me.Label23 = New System.Windows.Forms.Label()
		Me.Label22 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.txt_保険外14 = New System.Windows.Forms.TextBox()
		Me.txt_患者名14 = New System.Windows.Forms.TextBox()
		Me.txt_備考14 = New System.Windows.Forms.TextBox()
		Me.lbl_行14 = New System.Windows.Forms.Label()
		Me.txt_保険14 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合14 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別14 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外13 = New System.Windows.Forms.TextBox()
		Me.txt_患者名13 = New System.Windows.Forms.TextBox()
		Me.txt_備考13 = New System.Windows.Forms.TextBox()
		Me.lbl_行13 = New System.Windows.Forms.Label()
		Me.txt_保険13 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合13 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別13 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外12 = New System.Windows.Forms.TextBox()
		Me.txt_患者名12 = New System.Windows.Forms.TextBox()
		Me.txt_備考12 = New System.Windows.Forms.TextBox()
		Me.lbl_行12 = New System.Windows.Forms.Label()
		Me.txt_保険12 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合12 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別12 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外11 = New System.Windows.Forms.TextBox()
		Me.txt_患者名11 = New System.Windows.Forms.TextBox()
		Me.txt_備考11 = New System.Windows.Forms.TextBox()
		Me.lbl_行11 = New System.Windows.Forms.Label()
		Me.txt_保険11 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合11 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別11 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外10 = New System.Windows.Forms.TextBox()
		Me.txt_患者名10 = New System.Windows.Forms.TextBox()
		Me.txt_備考10 = New System.Windows.Forms.TextBox()
		Me.lbl_行10 = New System.Windows.Forms.Label()
		Me.txt_保険10 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合10 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別10 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外09 = New System.Windows.Forms.TextBox()
		Me.txt_患者名09 = New System.Windows.Forms.TextBox()
		Me.txt_備考09 = New System.Windows.Forms.TextBox()
		Me.lbl_行09 = New System.Windows.Forms.Label()
		Me.txt_保険09 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合09 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別09 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外08 = New System.Windows.Forms.TextBox()
		Me.txt_患者名08 = New System.Windows.Forms.TextBox()
		Me.txt_備考08 = New System.Windows.Forms.TextBox()
		Me.lbl_行08 = New System.Windows.Forms.Label()
		Me.txt_保険08 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合08 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別08 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外07 = New System.Windows.Forms.TextBox()
		Me.txt_患者名07 = New System.Windows.Forms.TextBox()
		Me.txt_備考07 = New System.Windows.Forms.TextBox()
		Me.lbl_行07 = New System.Windows.Forms.Label()
		Me.txt_保険07 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合07 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別07 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外06 = New System.Windows.Forms.TextBox()
		Me.txt_患者名06 = New System.Windows.Forms.TextBox()
		Me.txt_備考06 = New System.Windows.Forms.TextBox()
		Me.lbl_行06 = New System.Windows.Forms.Label()
		Me.txt_保険06 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合06 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別06 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外05 = New System.Windows.Forms.TextBox()
		Me.txt_患者名05 = New System.Windows.Forms.TextBox()
		Me.txt_備考05 = New System.Windows.Forms.TextBox()
		Me.lbl_行05 = New System.Windows.Forms.Label()
		Me.txt_保険05 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合05 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別05 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外04 = New System.Windows.Forms.TextBox()
		Me.txt_患者名04 = New System.Windows.Forms.TextBox()
		Me.txt_備考04 = New System.Windows.Forms.TextBox()
		Me.lbl_行04 = New System.Windows.Forms.Label()
		Me.txt_保険04 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合04 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別04 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外03 = New System.Windows.Forms.TextBox()
		Me.txt_患者名03 = New System.Windows.Forms.TextBox()
		Me.txt_備考03 = New System.Windows.Forms.TextBox()
		Me.lbl_行03 = New System.Windows.Forms.Label()
		Me.txt_保険03 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合03 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別03 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外02 = New System.Windows.Forms.TextBox()
		Me.txt_患者名02 = New System.Windows.Forms.TextBox()
		Me.txt_備考02 = New System.Windows.Forms.TextBox()
		Me.lbl_行02 = New System.Windows.Forms.Label()
		Me.txt_保険02 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合02 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別02 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外01 = New System.Windows.Forms.TextBox()
		Me.txt_患者名01 = New System.Windows.Forms.TextBox()
		Me.txt_備考01 = New System.Windows.Forms.TextBox()
		Me.lbl_行01 = New System.Windows.Forms.Label()
		Me.txt_保険01 = New System.Windows.Forms.TextBox()
		Me.txt_給付割合01 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別01 = New System.Windows.Forms.ComboBox()
		Me.txt_保険外00 = New System.Windows.Forms.TextBox()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.txt_患者名00 = New System.Windows.Forms.TextBox()
		Me.txt_備考00 = New System.Windows.Forms.TextBox()
		Me.lbl_G合計金額 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label9 = New System.Windows.Forms.Label()
		Me.lbl_行00 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.txt_保険00 = New System.Windows.Forms.TextBox()
		Me.cmb_保険種別00 = New System.Windows.Forms.ComboBox()
		Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
		Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
		Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
		Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
		Me.lbl_日付 = New System.Windows.Forms.Label()
		Me.txt_日付 = New System.Windows.Forms.TextBox()
		Me.Label25 = New System.Windows.Forms.Label()
		Me._Label_13 = New System.Windows.Forms.Label()
		Me.Btn_終了 = New System.Windows.Forms.Button()
		Me.Btn_保存 = New System.Windows.Forms.Button()
		Me.Btn_行削除 = New System.Windows.Forms.Button()
		Me.Btn_行挿入 = New System.Windows.Forms.Button()
		Me.StatusStrip.SuspendLayout()
		Me.mPanel.SuspendLayout()
		Me.ToolStrip見出.SuspendLayout()
		Me.SuspendLayout()
		'StatusStrip
		Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
		Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
		Me.StatusStrip.Location = New System.Drawing.Point(0, 636)
		Me.StatusStrip.Name = "StatusStrip"
		Me.StatusStrip.Size = New System.Drawing.Size(1004, 22)
		Me.StatusStrip.TabIndex = 375
		'ToolStripStatusLabel
		Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
		Me.ToolStripStatusLabel.Size = New System.Drawing.Size(100, 17)
		Me.ToolStripStatusLabel.Text = "日計表　起動中..."
		Me.ToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'mPanel
		Me.mPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.mPanel.Controls.Add(Me.Label2)
		Me.mPanel.Controls.Add(Me.lbl_患者ID13)
		Me.mPanel.Controls.Add(Me.lbl_患者ID14)
		Me.mPanel.Controls.Add(Me.lbl_患者ID12)
		Me.mPanel.Controls.Add(Me.lbl_患者ID11)
		Me.mPanel.Controls.Add(Me.lbl_患者ID10)
		Me.mPanel.Controls.Add(Me.lbl_患者ID08)
		Me.mPanel.Controls.Add(Me.lbl_患者ID09)
		Me.mPanel.Controls.Add(Me.lbl_患者ID07)
		Me.mPanel.Controls.Add(Me.lbl_患者ID06)
		Me.mPanel.Controls.Add(Me.lbl_患者ID05)
		Me.mPanel.Controls.Add(Me.lbl_患者ID03)
		Me.mPanel.Controls.Add(Me.lbl_患者ID04)
		Me.mPanel.Controls.Add(Me.lbl_患者ID02)
		Me.mPanel.Controls.Add(Me.lbl_患者ID01)
		Me.mPanel.Controls.Add(Me.lbl_患者ID00)
		Me.mPanel.Controls.Add(Me.txt_合計金額14)
		Me.mPanel.Controls.Add(Me.txt_合計金額13)
		Me.mPanel.Controls.Add(Me.txt_合計金額12)
		Me.mPanel.Controls.Add(Me.txt_合計金額11)
		Me.mPanel.Controls.Add(Me.txt_合計金額10)
		Me.mPanel.Controls.Add(Me.txt_合計金額09)
		Me.mPanel.Controls.Add(Me.txt_合計金額08)
		Me.mPanel.Controls.Add(Me.txt_合計金額07)
		Me.mPanel.Controls.Add(Me.txt_合計金額06)
		Me.mPanel.Controls.Add(Me.txt_合計金額05)
		Me.mPanel.Controls.Add(Me.txt_合計金額04)
		Me.mPanel.Controls.Add(Me.txt_合計金額03)
		Me.mPanel.Controls.Add(Me.txt_合計金額02)
		Me.mPanel.Controls.Add(Me.txt_合計金額01)
		Me.mPanel.Controls.Add(Me.txt_合計金額00)
		Me.mPanel.Controls.Add(Me.lbl_G保険)
		Me.mPanel.Controls.Add(Me.lbl_G保険外)
		Me.mPanel.Controls.Add(Me.txt_給付割合00)
		Me.mPanel.Controls.Add(Me.VScrollBar)
		Me.mPanel.Controls.Add(Me.Label31)
		Me.mPanel.Controls.Add(Me.Label26)
		Me.mPanel.Controls.Add(Me.Label24)
		Me.mPanel.Controls.Add(Me.Label23)
		Me.mPanel.Controls.Add(Me.Label22)
		Me.mPanel.Controls.Add(Me.Label12)
		Me.mPanel.Controls.Add(Me.txt_保険外14)
		Me.mPanel.Controls.Add(Me.txt_患者名14)
		Me.mPanel.Controls.Add(Me.txt_備考14)
		Me.mPanel.Controls.Add(Me.lbl_行14)
		Me.mPanel.Controls.Add(Me.txt_保険14)
		Me.mPanel.Controls.Add(Me.txt_給付割合14)
		Me.mPanel.Controls.Add(Me.cmb_保険種別14)
		Me.mPanel.Controls.Add(Me.txt_保険外13)
		Me.mPanel.Controls.Add(Me.txt_患者名13)
		Me.mPanel.Controls.Add(Me.txt_備考13)
		Me.mPanel.Controls.Add(Me.lbl_行13)
		Me.mPanel.Controls.Add(Me.txt_保険13)
		Me.mPanel.Controls.Add(Me.txt_給付割合13)
		Me.mPanel.Controls.Add(Me.cmb_保険種別13)
		Me.mPanel.Controls.Add(Me.txt_保険外12)
		Me.mPanel.Controls.Add(Me.txt_患者名12)
		Me.mPanel.Controls.Add(Me.txt_備考12)
		Me.mPanel.Controls.Add(Me.lbl_行12)
		Me.mPanel.Controls.Add(Me.txt_保険12)
		Me.mPanel.Controls.Add(Me.txt_給付割合12)
		Me.mPanel.Controls.Add(Me.cmb_保険種別12)
		Me.mPanel.Controls.Add(Me.txt_保険外11)
		Me.mPanel.Controls.Add(Me.txt_患者名11)
		Me.mPanel.Controls.Add(Me.txt_備考11)
		Me.mPanel.Controls.Add(Me.lbl_行11)
		Me.mPanel.Controls.Add(Me.txt_保険11)
		Me.mPanel.Controls.Add(Me.txt_給付割合11)
		Me.mPanel.Controls.Add(Me.cmb_保険種別11)
		Me.mPanel.Controls.Add(Me.txt_保険外10)
		Me.mPanel.Controls.Add(Me.txt_患者名10)
		Me.mPanel.Controls.Add(Me.txt_備考10)
		Me.mPanel.Controls.Add(Me.lbl_行10)
		Me.mPanel.Controls.Add(Me.txt_保険10)
		Me.mPanel.Controls.Add(Me.txt_給付割合10)
		Me.mPanel.Controls.Add(Me.cmb_保険種別10)
		Me.mPanel.Controls.Add(Me.txt_保険外09)
		Me.mPanel.Controls.Add(Me.txt_患者名09)
		Me.mPanel.Controls.Add(Me.txt_備考09)
		Me.mPanel.Controls.Add(Me.lbl_行09)
		Me.mPanel.Controls.Add(Me.txt_保険09)
		Me.mPanel.Controls.Add(Me.txt_給付割合09)
		Me.mPanel.Controls.Add(Me.cmb_保険種別09)
		Me.mPanel.Controls.Add(Me.txt_保険外08)
		Me.mPanel.Controls.Add(Me.txt_患者名08)
		Me.mPanel.Controls.Add(Me.txt_備考08)
		Me.mPanel.Controls.Add(Me.lbl_行08)
		Me.mPanel.Controls.Add(Me.txt_保険08)
		Me.mPanel.Controls.Add(Me.txt_給付割合08)
		Me.mPanel.Controls.Add(Me.cmb_保険種別08)
		Me.mPanel.Controls.Add(Me.txt_保険外07)
		Me.mPanel.Controls.Add(Me.txt_患者名07)
		Me.mPanel.Controls.Add(Me.txt_備考07)
		Me.mPanel.Controls.Add(Me.lbl_行07)
		Me.mPanel.Controls.Add(Me.txt_保険07)
		Me.mPanel.Controls.Add(Me.txt_給付割合07)
		Me.mPanel.Controls.Add(Me.cmb_保険種別07)
		Me.mPanel.Controls.Add(Me.txt_保険外06)
		Me.mPanel.Controls.Add(Me.txt_患者名06)
		Me.mPanel.Controls.Add(Me.txt_備考06)
		Me.mPanel.Controls.Add(Me.lbl_行06)
		Me.mPanel.Controls.Add(Me.txt_保険06)
		Me.mPanel.Controls.Add(Me.txt_給付割合06)
		Me.mPanel.Controls.Add(Me.cmb_保険種別06)
		Me.mPanel.Controls.Add(Me.txt_保険外05)
		Me.mPanel.Controls.Add(Me.txt_患者名05)
		Me.mPanel.Controls.Add(Me.txt_備考05)
		Me.mPanel.Controls.Add(Me.lbl_行05)
		Me.mPanel.Controls.Add(Me.txt_保険05)
		Me.mPanel.Controls.Add(Me.txt_給付割合05)
		Me.mPanel.Controls.Add(Me.cmb_保険種別05)
		Me.mPanel.Controls.Add(Me.txt_保険外04)
		Me.mPanel.Controls.Add(Me.txt_患者名04)
		Me.mPanel.Controls.Add(Me.txt_備考04)
		Me.mPanel.Controls.Add(Me.lbl_行04)
		Me.mPanel.Controls.Add(Me.txt_保険04)
		Me.mPanel.Controls.Add(Me.txt_給付割合04)
		Me.mPanel.Controls.Add(Me.cmb_保険種別04)
		Me.mPanel.Controls.Add(Me.txt_保険外03)
		Me.mPanel.Controls.Add(Me.txt_患者名03)
		Me.mPanel.Controls.Add(Me.txt_備考03)
		Me.mPanel.Controls.Add(Me.lbl_行03)
		Me.mPanel.Controls.Add(Me.txt_保険03)
		Me.mPanel.Controls.Add(Me.txt_給付割合03)
		Me.mPanel.Controls.Add(Me.cmb_保険種別03)
		Me.mPanel.Controls.Add(Me.txt_保険外02)
		Me.mPanel.Controls.Add(Me.txt_患者名02)
		Me.mPanel.Controls.Add(Me.txt_備考02)
		Me.mPanel.Controls.Add(Me.lbl_行02)
		Me.mPanel.Controls.Add(Me.txt_保険02)
		Me.mPanel.Controls.Add(Me.txt_給付割合02)
		Me.mPanel.Controls.Add(Me.cmb_保険種別02)
		Me.mPanel.Controls.Add(Me.txt_保険外01)
		Me.mPanel.Controls.Add(Me.txt_患者名01)
		Me.mPanel.Controls.Add(Me.txt_備考01)
		Me.mPanel.Controls.Add(Me.lbl_行01)
		Me.mPanel.Controls.Add(Me.txt_保険01)
		Me.mPanel.Controls.Add(Me.txt_給付割合01)
		Me.mPanel.Controls.Add(Me.cmb_保険種別01)
		Me.mPanel.Controls.Add(Me.txt_保険外00)
		Me.mPanel.Controls.Add(Me.Label8)
		Me.mPanel.Controls.Add(Me.txt_患者名00)
		Me.mPanel.Controls.Add(Me.txt_備考00)
		Me.mPanel.Controls.Add(Me.lbl_G合計金額)
		Me.mPanel.Controls.Add(Me.Label10)
		Me.mPanel.Controls.Add(Me.Label9)
		Me.mPanel.Controls.Add(Me.lbl_行00)
		Me.mPanel.Controls.Add(Me.Label1)
		Me.mPanel.Controls.Add(Me.txt_保険00)
		Me.mPanel.Controls.Add(Me.cmb_保険種別00)
		Me.mPanel.Enabled = False
		Me.mPanel.Location = New System.Drawing.Point(17, 99)
		Me.mPanel.Name = "mPanel"
		Me.mPanel.Size = New System.Drawing.Size(968, 513)
		Me.mPanel.TabIndex = 1
		'Label2
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2.ForeColor = System.Drawing.Color.Black
		Me.Label2.Location = New System.Drawing.Point(876, 465)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(372, 26)
		Me.Label2.TabIndex = 1107
		Me.Label2.Text = "患者ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※患者入力から作成された行示しているが、あまり深い意味は無い"
		Me.Label2.Visible = False
		'lbl_患者ID13
		Me.lbl_患者ID13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID13.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID13.Location = New System.Drawing.Point(875, 416)
		Me.lbl_患者ID13.Name = "lbl_患者ID13"
		Me.lbl_患者ID13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID13.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID13.TabIndex = 1106
		Me.lbl_患者ID13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID13.Visible = False
		'lbl_患者ID14
		Me.lbl_患者ID14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID14.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID14.Location = New System.Drawing.Point(875, 442)
		Me.lbl_患者ID14.Name = "lbl_患者ID14"
		Me.lbl_患者ID14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID14.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID14.TabIndex = 1104
		Me.lbl_患者ID14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID14.Visible = False
		'lbl_患者ID12
		Me.lbl_患者ID12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID12.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID12.Location = New System.Drawing.Point(875, 390)
		Me.lbl_患者ID12.Name = "lbl_患者ID12"
		Me.lbl_患者ID12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID12.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID12.TabIndex = 1105
		Me.lbl_患者ID12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID12.Visible = False
		'lbl_患者ID11
		Me.lbl_患者ID11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID11.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID11.Location = New System.Drawing.Point(875, 364)
		Me.lbl_患者ID11.Name = "lbl_患者ID11"
		Me.lbl_患者ID11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID11.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID11.TabIndex = 1103
		Me.lbl_患者ID11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID11.Visible = False
		'lbl_患者ID10
		Me.lbl_患者ID10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID10.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID10.Location = New System.Drawing.Point(875, 338)
		Me.lbl_患者ID10.Name = "lbl_患者ID10"
		Me.lbl_患者ID10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID10.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID10.TabIndex = 1102
		Me.lbl_患者ID10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID10.Visible = False
		'lbl_患者ID08
		Me.lbl_患者ID08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID08.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID08.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID08.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID08.Location = New System.Drawing.Point(875, 284)
		Me.lbl_患者ID08.Name = "lbl_患者ID08"
		Me.lbl_患者ID08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID08.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID08.TabIndex = 1101
		Me.lbl_患者ID08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID08.Visible = False
		'lbl_患者ID09
		Me.lbl_患者ID09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID09.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID09.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID09.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID09.Location = New System.Drawing.Point(875, 310)
		Me.lbl_患者ID09.Name = "lbl_患者ID09"
		Me.lbl_患者ID09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID09.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID09.TabIndex = 1099
		Me.lbl_患者ID09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID09.Visible = False
		'lbl_患者ID07
		Me.lbl_患者ID07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID07.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID07.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID07.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID07.Location = New System.Drawing.Point(875, 258)
		Me.lbl_患者ID07.Name = "lbl_患者ID07"
		Me.lbl_患者ID07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID07.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID07.TabIndex = 1100
		Me.lbl_患者ID07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID07.Visible = False
		'lbl_患者ID06
		Me.lbl_患者ID06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID06.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID06.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID06.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID06.Location = New System.Drawing.Point(875, 232)
		Me.lbl_患者ID06.Name = "lbl_患者ID06"
		Me.lbl_患者ID06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID06.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID06.TabIndex = 1098
		Me.lbl_患者ID06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID06.Visible = False
		'lbl_患者ID05
		Me.lbl_患者ID05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID05.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID05.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID05.Location = New System.Drawing.Point(875, 206)
		Me.lbl_患者ID05.Name = "lbl_患者ID05"
		Me.lbl_患者ID05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID05.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID05.TabIndex = 1097
		Me.lbl_患者ID05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID05.Visible = False
		'lbl_患者ID03
		Me.lbl_患者ID03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID03.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID03.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID03.Location = New System.Drawing.Point(875, 152)
		Me.lbl_患者ID03.Name = "lbl_患者ID03"
		Me.lbl_患者ID03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID03.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID03.TabIndex = 1096
		Me.lbl_患者ID03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID03.Visible = False
		'lbl_患者ID04
		Me.lbl_患者ID04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID04.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID04.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID04.Location = New System.Drawing.Point(875, 178)
		Me.lbl_患者ID04.Name = "lbl_患者ID04"
		Me.lbl_患者ID04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID04.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID04.TabIndex = 1095
		Me.lbl_患者ID04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID04.Visible = False
		'lbl_患者ID02
		Me.lbl_患者ID02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID02.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID02.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID02.Location = New System.Drawing.Point(875, 126)
		Me.lbl_患者ID02.Name = "lbl_患者ID02"
		Me.lbl_患者ID02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID02.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID02.TabIndex = 1095
		Me.lbl_患者ID02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID02.Visible = False
		'lbl_患者ID01
		Me.lbl_患者ID01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID01.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID01.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID01.Location = New System.Drawing.Point(875, 100)
		Me.lbl_患者ID01.Name = "lbl_患者ID01"
		Me.lbl_患者ID01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID01.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID01.TabIndex = 1094
		Me.lbl_患者ID01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID01.Visible = False
		'lbl_患者ID00
		Me.lbl_患者ID00.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.lbl_患者ID00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_患者ID00.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_患者ID00.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_患者ID00.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lbl_患者ID00.Location = New System.Drawing.Point(875, 74)
		Me.lbl_患者ID00.Name = "lbl_患者ID00"
		Me.lbl_患者ID00.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_患者ID00.Size = New System.Drawing.Size(46, 18)
		Me.lbl_患者ID00.TabIndex = 1093
		Me.lbl_患者ID00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl_患者ID00.Visible = False
		'txt_合計金額14
		Me.txt_合計金額14.AcceptsReturn = True
		Me.txt_合計金額14.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額14.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額14.Location = New System.Drawing.Point(535, 436)
		Me.txt_合計金額14.MaxLength = 10
		Me.txt_合計金額14.Name = "txt_合計金額14"
		Me.txt_合計金額14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額14.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額14.TabIndex = 1092
		Me.txt_合計金額14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額13
		Me.txt_合計金額13.AcceptsReturn = True
		Me.txt_合計金額13.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額13.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額13.Location = New System.Drawing.Point(535, 410)
		Me.txt_合計金額13.MaxLength = 10
		Me.txt_合計金額13.Name = "txt_合計金額13"
		Me.txt_合計金額13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額13.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額13.TabIndex = 1091
		Me.txt_合計金額13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額12
		Me.txt_合計金額12.AcceptsReturn = True
		Me.txt_合計金額12.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額12.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額12.Location = New System.Drawing.Point(535, 384)
		Me.txt_合計金額12.MaxLength = 10
		Me.txt_合計金額12.Name = "txt_合計金額12"
		Me.txt_合計金額12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額12.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額12.TabIndex = 1090
		Me.txt_合計金額12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額11
		Me.txt_合計金額11.AcceptsReturn = True
		Me.txt_合計金額11.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額11.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額11.Location = New System.Drawing.Point(535, 358)
		Me.txt_合計金額11.MaxLength = 10
		Me.txt_合計金額11.Name = "txt_合計金額11"
		Me.txt_合計金額11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額11.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額11.TabIndex = 1089
		Me.txt_合計金額11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額10
		Me.txt_合計金額10.AcceptsReturn = True
		Me.txt_合計金額10.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額10.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額10.Location = New System.Drawing.Point(535, 332)
		Me.txt_合計金額10.MaxLength = 10
		Me.txt_合計金額10.Name = "txt_合計金額10"
		Me.txt_合計金額10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額10.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額10.TabIndex = 1088
		Me.txt_合計金額10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額09
		Me.txt_合計金額09.AcceptsReturn = True
		Me.txt_合計金額09.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額09.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額09.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額09.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額09.Location = New System.Drawing.Point(535, 304)
		Me.txt_合計金額09.MaxLength = 10
		Me.txt_合計金額09.Name = "txt_合計金額09"
		Me.txt_合計金額09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額09.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額09.TabIndex = 1087
		Me.txt_合計金額09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額08
		Me.txt_合計金額08.AcceptsReturn = True
		Me.txt_合計金額08.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額08.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額08.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額08.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額08.Location = New System.Drawing.Point(535, 278)
		Me.txt_合計金額08.MaxLength = 10
		Me.txt_合計金額08.Name = "txt_合計金額08"
		Me.txt_合計金額08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額08.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額08.TabIndex = 1086
		Me.txt_合計金額08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額07
		Me.txt_合計金額07.AcceptsReturn = True
		Me.txt_合計金額07.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額07.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額07.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額07.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額07.Location = New System.Drawing.Point(535, 252)
		Me.txt_合計金額07.MaxLength = 10
		Me.txt_合計金額07.Name = "txt_合計金額07"
		Me.txt_合計金額07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額07.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額07.TabIndex = 1085
		Me.txt_合計金額07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額06
		Me.txt_合計金額06.AcceptsReturn = True
		Me.txt_合計金額06.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額06.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額06.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額06.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額06.Location = New System.Drawing.Point(535, 226)
		Me.txt_合計金額06.MaxLength = 10
		Me.txt_合計金額06.Name = "txt_合計金額06"
		Me.txt_合計金額06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額06.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額06.TabIndex = 1084
		Me.txt_合計金額06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額05
		Me.txt_合計金額05.AcceptsReturn = True
		Me.txt_合計金額05.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額05.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額05.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額05.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額05.Location = New System.Drawing.Point(535, 200)
		Me.txt_合計金額05.MaxLength = 10
		Me.txt_合計金額05.Name = "txt_合計金額05"
		Me.txt_合計金額05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額05.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額05.TabIndex = 1083
		Me.txt_合計金額05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額04
		Me.txt_合計金額04.AcceptsReturn = True
		Me.txt_合計金額04.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額04.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額04.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額04.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額04.Location = New System.Drawing.Point(535, 172)
		Me.txt_合計金額04.MaxLength = 10
		Me.txt_合計金額04.Name = "txt_合計金額04"
		Me.txt_合計金額04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額04.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額04.TabIndex = 1082
		Me.txt_合計金額04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額03
		Me.txt_合計金額03.AcceptsReturn = True
		Me.txt_合計金額03.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額03.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額03.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額03.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額03.Location = New System.Drawing.Point(535, 146)
		Me.txt_合計金額03.MaxLength = 10
		Me.txt_合計金額03.Name = "txt_合計金額03"
		Me.txt_合計金額03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額03.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額03.TabIndex = 1081
		Me.txt_合計金額03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額02
		Me.txt_合計金額02.AcceptsReturn = True
		Me.txt_合計金額02.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額02.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額02.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額02.Location = New System.Drawing.Point(535, 120)
		Me.txt_合計金額02.MaxLength = 10
		Me.txt_合計金額02.Name = "txt_合計金額02"
		Me.txt_合計金額02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額02.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額02.TabIndex = 1080
		Me.txt_合計金額02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額01
		Me.txt_合計金額01.AcceptsReturn = True
		Me.txt_合計金額01.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額01.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額01.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額01.Location = New System.Drawing.Point(535, 94)
		Me.txt_合計金額01.MaxLength = 10
		Me.txt_合計金額01.Name = "txt_合計金額01"
		Me.txt_合計金額01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額01.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額01.TabIndex = 1079
		Me.txt_合計金額01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_合計金額00
		Me.txt_合計金額00.AcceptsReturn = True
		Me.txt_合計金額00.BackColor = System.Drawing.SystemColors.Window
		Me.txt_合計金額00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_合計金額00.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_合計金額00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_合計金額00.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_合計金額00.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_合計金額00.Location = New System.Drawing.Point(535, 68)
		Me.txt_合計金額00.MaxLength = 10
		Me.txt_合計金額00.Name = "txt_合計金額00"
		Me.txt_合計金額00.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_合計金額00.Size = New System.Drawing.Size(82, 26)
		Me.txt_合計金額00.TabIndex = 1078
		Me.txt_合計金額00.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'lbl_G保険
		Me.lbl_G保険.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
		Me.lbl_G保険.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_G保険.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_G保険.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_G保険.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_G保険.Location = New System.Drawing.Point(373, 465)
		Me.lbl_G保険.Name = "lbl_G保険"
		Me.lbl_G保険.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_G保険.Size = New System.Drawing.Size(82, 30)
		Me.lbl_G保険.TabIndex = 1077
		Me.lbl_G保険.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'lbl_G保険外
		Me.lbl_G保険外.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
		Me.lbl_G保険外.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_G保険外.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_G保険外.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_G保険外.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_G保険外.Location = New System.Drawing.Point(454, 465)
		Me.lbl_G保険外.Name = "lbl_G保険外"
		Me.lbl_G保険外.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_G保険外.Size = New System.Drawing.Size(82, 30)
		Me.lbl_G保険外.TabIndex = 1076
		Me.lbl_G保険外.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'txt_給付割合00
		Me.txt_給付割合00.AcceptsReturn = True
		Me.txt_給付割合00.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合00.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合00.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合00.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合00.Location = New System.Drawing.Point(329, 68)
		Me.txt_給付割合00.MaxLength = 2
		Me.txt_給付割合00.Name = "txt_給付割合00"
		Me.txt_給付割合00.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合00.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合00.TabIndex = 3
		Me.txt_給付割合00.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'VScrollBar
		Me.VScrollBar.LargeChange = 15
		Me.VScrollBar.Location = New System.Drawing.Point(926, 69)
		Me.VScrollBar.Maximum = 89
		Me.VScrollBar.Name = "VScrollBar"
		Me.VScrollBar.Size = New System.Drawing.Size(22, 393)
		Me.VScrollBar.TabIndex = 1075
		'Label31
		Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label31.ForeColor = System.Drawing.Color.White
		Me.Label31.Location = New System.Drawing.Point(619, 17)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(307, 50)
		Me.Label31.TabIndex = 1074
		Me.Label31.Text = "備　　　　考"
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'Label26
		Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label26.ForeColor = System.Drawing.Color.White
		Me.Label26.Location = New System.Drawing.Point(374, 17)
		Me.Label26.Name = "Label26"
		Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label26.Size = New System.Drawing.Size(244, 25)
		Me.Label26.TabIndex = 1073
		Me.Label26.Text = "一部負担金等徴収金額"
		Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'Label24
		Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label24.ForeColor = System.Drawing.Color.White
		Me.Label24.Location = New System.Drawing.Point(536, 42)
		Me.Label24.Name = "Label24"
		Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label24.Size = New System.Drawing.Size(82, 25)
		Me.Label24.TabIndex = 1072
		Me.Label24.Text = "合計金額"
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'Label23
		Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label23.ForeColor = System.Drawing.Color.White
		Me.Label23.Location = New System.Drawing.Point(455, 42)
		Me.Label23.Name = "Label23"
		Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label23.Size = New System.Drawing.Size(81, 25)
		Me.Label23.TabIndex = 1071
		Me.Label23.Text = "保険外"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'Label22
		Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label22.ForeColor = System.Drawing.Color.White
		Me.Label22.Location = New System.Drawing.Point(374, 42)
		Me.Label22.Name = "Label22"
		Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label22.Size = New System.Drawing.Size(81, 25)
		Me.Label22.TabIndex = 1070
		Me.Label22.Text = "保　険"
		Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'Label12
		Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label12.ForeColor = System.Drawing.Color.White
		Me.Label12.Location = New System.Drawing.Point(57, 17)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(205, 50)
		Me.Label12.TabIndex = 1069
		Me.Label12.Text = "患　者　名"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険外14
		Me.txt_保険外14.AcceptsReturn = True
		Me.txt_保険外14.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外14.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外14.Location = New System.Drawing.Point(454, 436)
		Me.txt_保険外14.MaxLength = 10
		Me.txt_保険外14.Name = "txt_保険外14"
		Me.txt_保険外14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外14.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外14.TabIndex = 1067
		Me.txt_保険外14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名14
		Me.txt_患者名14.AcceptsReturn = True
		Me.txt_患者名14.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名14.Location = New System.Drawing.Point(57, 436)
		Me.txt_患者名14.MaxLength = 0
		Me.txt_患者名14.Name = "txt_患者名14"
		Me.txt_患者名14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名14.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名14.TabIndex = 1066
		'txt_備考14
		Me.txt_備考14.AcceptsReturn = True
		Me.txt_備考14.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考14.Location = New System.Drawing.Point(618, 436)
		Me.txt_備考14.MaxLength = 0
		Me.txt_備考14.Name = "txt_備考14"
		Me.txt_備考14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考14.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考14.TabIndex = 1063
		'lbl_行14
		Me.lbl_行14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行14.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行14.ForeColor = System.Drawing.Color.White
		Me.lbl_行14.Location = New System.Drawing.Point(20, 436)
		Me.lbl_行14.Name = "lbl_行14"
		Me.lbl_行14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行14.Size = New System.Drawing.Size(37, 27)
		Me.lbl_行14.TabIndex = 1065
		Me.lbl_行14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険14
		Me.txt_保険14.AcceptsReturn = True
		Me.txt_保険14.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険14.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険14.Location = New System.Drawing.Point(373, 436)
		Me.txt_保険14.MaxLength = 10
		Me.txt_保険14.Name = "txt_保険14"
		Me.txt_保険14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険14.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険14.TabIndex = 1064
		Me.txt_保険14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合14
		Me.txt_給付割合14.AcceptsReturn = True
		Me.txt_給付割合14.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合14.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合14.Location = New System.Drawing.Point(329, 436)
		Me.txt_給付割合14.MaxLength = 2
		Me.txt_給付割合14.Name = "txt_給付割合14"
		Me.txt_給付割合14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合14.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合14.TabIndex = 1062
		Me.txt_給付割合14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別14
		Me.cmb_保険種別14.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別14.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別14.Location = New System.Drawing.Point(263, 436)
		Me.cmb_保険種別14.Name = "cmb_保険種別14"
		Me.cmb_保険種別14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別14.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別14.TabIndex = 1061
		'txt_保険外13
		Me.txt_保険外13.AcceptsReturn = True
		Me.txt_保険外13.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外13.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外13.Location = New System.Drawing.Point(454, 410)
		Me.txt_保険外13.MaxLength = 10
		Me.txt_保険外13.Name = "txt_保険外13"
		Me.txt_保険外13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外13.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外13.TabIndex = 1059
		Me.txt_保険外13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名13
		Me.txt_患者名13.AcceptsReturn = True
		Me.txt_患者名13.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名13.Location = New System.Drawing.Point(57, 410)
		Me.txt_患者名13.MaxLength = 0
		Me.txt_患者名13.Name = "txt_患者名13"
		Me.txt_患者名13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名13.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名13.TabIndex = 1058
		'txt_備考13
		Me.txt_備考13.AcceptsReturn = True
		Me.txt_備考13.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考13.Location = New System.Drawing.Point(618, 410)
		Me.txt_備考13.MaxLength = 0
		Me.txt_備考13.Name = "txt_備考13"
		Me.txt_備考13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考13.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考13.TabIndex = 1055
		'lbl_行13
		Me.lbl_行13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行13.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行13.ForeColor = System.Drawing.Color.White
		Me.lbl_行13.Location = New System.Drawing.Point(20, 410)
		Me.lbl_行13.Name = "lbl_行13"
		Me.lbl_行13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行13.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行13.TabIndex = 1057
		Me.lbl_行13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険13
		Me.txt_保険13.AcceptsReturn = True
		Me.txt_保険13.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険13.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険13.Location = New System.Drawing.Point(373, 410)
		Me.txt_保険13.MaxLength = 10
		Me.txt_保険13.Name = "txt_保険13"
		Me.txt_保険13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険13.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険13.TabIndex = 1056
		Me.txt_保険13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合13
		Me.txt_給付割合13.AcceptsReturn = True
		Me.txt_給付割合13.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合13.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合13.Location = New System.Drawing.Point(329, 410)
		Me.txt_給付割合13.MaxLength = 2
		Me.txt_給付割合13.Name = "txt_給付割合13"
		Me.txt_給付割合13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合13.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合13.TabIndex = 1054
		Me.txt_給付割合13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別13
		Me.cmb_保険種別13.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別13.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別13.Location = New System.Drawing.Point(263, 410)
		Me.cmb_保険種別13.Name = "cmb_保険種別13"
		Me.cmb_保険種別13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別13.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別13.TabIndex = 1053
		'txt_保険外12
		Me.txt_保険外12.AcceptsReturn = True
		Me.txt_保険外12.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外12.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外12.Location = New System.Drawing.Point(454, 384)
		Me.txt_保険外12.MaxLength = 10
		Me.txt_保険外12.Name = "txt_保険外12"
		Me.txt_保険外12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外12.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外12.TabIndex = 1051
		Me.txt_保険外12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名12
		Me.txt_患者名12.AcceptsReturn = True
		Me.txt_患者名12.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名12.Location = New System.Drawing.Point(57, 384)
		Me.txt_患者名12.MaxLength = 0
		Me.txt_患者名12.Name = "txt_患者名12"
		Me.txt_患者名12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名12.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名12.TabIndex = 1050
		'txt_備考12
		Me.txt_備考12.AcceptsReturn = True
		Me.txt_備考12.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考12.Location = New System.Drawing.Point(618, 384)
		Me.txt_備考12.MaxLength = 0
		Me.txt_備考12.Name = "txt_備考12"
		Me.txt_備考12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考12.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考12.TabIndex = 1047
		'lbl_行12
		Me.lbl_行12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行12.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行12.ForeColor = System.Drawing.Color.White
		Me.lbl_行12.Location = New System.Drawing.Point(20, 384)
		Me.lbl_行12.Name = "lbl_行12"
		Me.lbl_行12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行12.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行12.TabIndex = 1049
		Me.lbl_行12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険12
		Me.txt_保険12.AcceptsReturn = True
		Me.txt_保険12.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険12.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険12.Location = New System.Drawing.Point(373, 384)
		Me.txt_保険12.MaxLength = 10
		Me.txt_保険12.Name = "txt_保険12"
		Me.txt_保険12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険12.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険12.TabIndex = 1048
		Me.txt_保険12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合12
		Me.txt_給付割合12.AcceptsReturn = True
		Me.txt_給付割合12.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合12.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合12.Location = New System.Drawing.Point(329, 384)
		Me.txt_給付割合12.MaxLength = 2
		Me.txt_給付割合12.Name = "txt_給付割合12"
		Me.txt_給付割合12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合12.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合12.TabIndex = 1046
		Me.txt_給付割合12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別12
		Me.cmb_保険種別12.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別12.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別12.Location = New System.Drawing.Point(263, 384)
		Me.cmb_保険種別12.Name = "cmb_保険種別12"
		Me.cmb_保険種別12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別12.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別12.TabIndex = 1045
		'txt_保険外11
		Me.txt_保険外11.AcceptsReturn = True
		Me.txt_保険外11.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外11.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外11.Location = New System.Drawing.Point(454, 358)
		Me.txt_保険外11.MaxLength = 10
		Me.txt_保険外11.Name = "txt_保険外11"
		Me.txt_保険外11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外11.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外11.TabIndex = 1043
		Me.txt_保険外11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名11
		Me.txt_患者名11.AcceptsReturn = True
		Me.txt_患者名11.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名11.Location = New System.Drawing.Point(57, 358)
		Me.txt_患者名11.MaxLength = 0
		Me.txt_患者名11.Name = "txt_患者名11"
		Me.txt_患者名11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名11.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名11.TabIndex = 1042
		'txt_備考11
		Me.txt_備考11.AcceptsReturn = True
		Me.txt_備考11.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考11.Location = New System.Drawing.Point(618, 358)
		Me.txt_備考11.MaxLength = 0
		Me.txt_備考11.Name = "txt_備考11"
		Me.txt_備考11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考11.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考11.TabIndex = 1039
		'lbl_行11
		Me.lbl_行11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行11.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行11.ForeColor = System.Drawing.Color.White
		Me.lbl_行11.Location = New System.Drawing.Point(20, 358)
		Me.lbl_行11.Name = "lbl_行11"
		Me.lbl_行11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行11.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行11.TabIndex = 1041
		Me.lbl_行11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険11
		Me.txt_保険11.AcceptsReturn = True
		Me.txt_保険11.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険11.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険11.Location = New System.Drawing.Point(373, 358)
		Me.txt_保険11.MaxLength = 10
		Me.txt_保険11.Name = "txt_保険11"
		Me.txt_保険11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険11.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険11.TabIndex = 1040
		Me.txt_保険11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合11
		Me.txt_給付割合11.AcceptsReturn = True
		Me.txt_給付割合11.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合11.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合11.Location = New System.Drawing.Point(329, 358)
		Me.txt_給付割合11.MaxLength = 2
		Me.txt_給付割合11.Name = "txt_給付割合11"
		Me.txt_給付割合11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合11.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合11.TabIndex = 1038
		Me.txt_給付割合11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別11
		Me.cmb_保険種別11.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別11.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別11.Location = New System.Drawing.Point(263, 358)
		Me.cmb_保険種別11.Name = "cmb_保険種別11"
		Me.cmb_保険種別11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別11.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別11.TabIndex = 1037
		'txt_保険外10
		Me.txt_保険外10.AcceptsReturn = True
		Me.txt_保険外10.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外10.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外10.Location = New System.Drawing.Point(454, 332)
		Me.txt_保険外10.MaxLength = 10
		Me.txt_保険外10.Name = "txt_保険外10"
		Me.txt_保険外10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外10.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外10.TabIndex = 1035
		Me.txt_保険外10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名10
		Me.txt_患者名10.AcceptsReturn = True
		Me.txt_患者名10.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名10.Location = New System.Drawing.Point(57, 332)
		Me.txt_患者名10.MaxLength = 0
		Me.txt_患者名10.Name = "txt_患者名10"
		Me.txt_患者名10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名10.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名10.TabIndex = 1034
		'txt_備考10
		Me.txt_備考10.AcceptsReturn = True
		Me.txt_備考10.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考10.Location = New System.Drawing.Point(618, 332)
		Me.txt_備考10.MaxLength = 0
		Me.txt_備考10.Name = "txt_備考10"
		Me.txt_備考10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考10.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考10.TabIndex = 1031
		'lbl_行10
		Me.lbl_行10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行10.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行10.ForeColor = System.Drawing.Color.White
		Me.lbl_行10.Location = New System.Drawing.Point(20, 332)
		Me.lbl_行10.Name = "lbl_行10"
		Me.lbl_行10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行10.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行10.TabIndex = 1033
		Me.lbl_行10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険10
		Me.txt_保険10.AcceptsReturn = True
		Me.txt_保険10.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険10.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険10.Location = New System.Drawing.Point(373, 332)
		Me.txt_保険10.MaxLength = 10
		Me.txt_保険10.Name = "txt_保険10"
		Me.txt_保険10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険10.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険10.TabIndex = 1032
		Me.txt_保険10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合10
		Me.txt_給付割合10.AcceptsReturn = True
		Me.txt_給付割合10.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合10.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合10.Location = New System.Drawing.Point(329, 332)
		Me.txt_給付割合10.MaxLength = 2
		Me.txt_給付割合10.Name = "txt_給付割合10"
		Me.txt_給付割合10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合10.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合10.TabIndex = 1030
		Me.txt_給付割合10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別10
		Me.cmb_保険種別10.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別10.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別10.Location = New System.Drawing.Point(263, 332)
		Me.cmb_保険種別10.Name = "cmb_保険種別10"
		Me.cmb_保険種別10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別10.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別10.TabIndex = 1029
		'txt_保険外09
		Me.txt_保険外09.AcceptsReturn = True
		Me.txt_保険外09.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外09.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外09.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外09.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外09.Location = New System.Drawing.Point(454, 304)
		Me.txt_保険外09.MaxLength = 10
		Me.txt_保険外09.Name = "txt_保険外09"
		Me.txt_保険外09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外09.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外09.TabIndex = 1027
		Me.txt_保険外09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名09
		Me.txt_患者名09.AcceptsReturn = True
		Me.txt_患者名09.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名09.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名09.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名09.Location = New System.Drawing.Point(57, 304)
		Me.txt_患者名09.MaxLength = 0
		Me.txt_患者名09.Name = "txt_患者名09"
		Me.txt_患者名09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名09.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名09.TabIndex = 1026
		'txt_備考09
		Me.txt_備考09.AcceptsReturn = True
		Me.txt_備考09.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考09.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考09.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考09.Location = New System.Drawing.Point(618, 304)
		Me.txt_備考09.MaxLength = 0
		Me.txt_備考09.Name = "txt_備考09"
		Me.txt_備考09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考09.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考09.TabIndex = 1023
		'lbl_行09
		Me.lbl_行09.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行09.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行09.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行09.ForeColor = System.Drawing.Color.White
		Me.lbl_行09.Location = New System.Drawing.Point(20, 304)
		Me.lbl_行09.Name = "lbl_行09"
		Me.lbl_行09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行09.Size = New System.Drawing.Size(37, 27)
		Me.lbl_行09.TabIndex = 1025
		Me.lbl_行09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険09
		Me.txt_保険09.AcceptsReturn = True
		Me.txt_保険09.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険09.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険09.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険09.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険09.Location = New System.Drawing.Point(373, 304)
		Me.txt_保険09.MaxLength = 10
		Me.txt_保険09.Name = "txt_保険09"
		Me.txt_保険09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険09.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険09.TabIndex = 1024
		Me.txt_保険09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合09
		Me.txt_給付割合09.AcceptsReturn = True
		Me.txt_給付割合09.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合09.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合09.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合09.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合09.Location = New System.Drawing.Point(329, 304)
		Me.txt_給付割合09.MaxLength = 2
		Me.txt_給付割合09.Name = "txt_給付割合09"
		Me.txt_給付割合09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合09.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合09.TabIndex = 1022
		Me.txt_給付割合09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別09
		Me.cmb_保険種別09.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別09.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別09.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別09.Location = New System.Drawing.Point(263, 304)
		Me.cmb_保険種別09.Name = "cmb_保険種別09"
		Me.cmb_保険種別09.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別09.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別09.TabIndex = 1021
		'txt_保険外08
		Me.txt_保険外08.AcceptsReturn = True
		Me.txt_保険外08.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外08.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外08.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外08.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外08.Location = New System.Drawing.Point(454, 278)
		Me.txt_保険外08.MaxLength = 10
		Me.txt_保険外08.Name = "txt_保険外08"
		Me.txt_保険外08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外08.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外08.TabIndex = 1019
		Me.txt_保険外08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名08
		Me.txt_患者名08.AcceptsReturn = True
		Me.txt_患者名08.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名08.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名08.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名08.Location = New System.Drawing.Point(57, 278)
		Me.txt_患者名08.MaxLength = 0
		Me.txt_患者名08.Name = "txt_患者名08"
		Me.txt_患者名08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名08.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名08.TabIndex = 1018
		'txt_備考08
		Me.txt_備考08.AcceptsReturn = True
		Me.txt_備考08.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考08.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考08.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考08.Location = New System.Drawing.Point(618, 278)
		Me.txt_備考08.MaxLength = 0
		Me.txt_備考08.Name = "txt_備考08"
		Me.txt_備考08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考08.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考08.TabIndex = 1015
		'lbl_行08
		Me.lbl_行08.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行08.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行08.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行08.ForeColor = System.Drawing.Color.White
		Me.lbl_行08.Location = New System.Drawing.Point(20, 278)
		Me.lbl_行08.Name = "lbl_行08"
		Me.lbl_行08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行08.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行08.TabIndex = 1017
		Me.lbl_行08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険08
		Me.txt_保険08.AcceptsReturn = True
		Me.txt_保険08.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険08.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険08.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険08.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険08.Location = New System.Drawing.Point(373, 278)
		Me.txt_保険08.MaxLength = 10
		Me.txt_保険08.Name = "txt_保険08"
		Me.txt_保険08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険08.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険08.TabIndex = 1016
		Me.txt_保険08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合08
		Me.txt_給付割合08.AcceptsReturn = True
		Me.txt_給付割合08.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合08.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合08.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合08.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合08.Location = New System.Drawing.Point(329, 278)
		Me.txt_給付割合08.MaxLength = 2
		Me.txt_給付割合08.Name = "txt_給付割合08"
		Me.txt_給付割合08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合08.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合08.TabIndex = 1014
		Me.txt_給付割合08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別08
		Me.cmb_保険種別08.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別08.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別08.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別08.Location = New System.Drawing.Point(263, 278)
		Me.cmb_保険種別08.Name = "cmb_保険種別08"
		Me.cmb_保険種別08.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別08.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別08.TabIndex = 1013
		'txt_保険外07
		Me.txt_保険外07.AcceptsReturn = True
		Me.txt_保険外07.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外07.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外07.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外07.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外07.Location = New System.Drawing.Point(454, 252)
		Me.txt_保険外07.MaxLength = 10
		Me.txt_保険外07.Name = "txt_保険外07"
		Me.txt_保険外07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外07.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外07.TabIndex = 1011
		Me.txt_保険外07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名07
		Me.txt_患者名07.AcceptsReturn = True
		Me.txt_患者名07.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名07.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名07.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名07.Location = New System.Drawing.Point(57, 252)
		Me.txt_患者名07.MaxLength = 0
		Me.txt_患者名07.Name = "txt_患者名07"
		Me.txt_患者名07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名07.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名07.TabIndex = 1010
		'txt_備考07
		Me.txt_備考07.AcceptsReturn = True
		Me.txt_備考07.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考07.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考07.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考07.Location = New System.Drawing.Point(618, 252)
		Me.txt_備考07.MaxLength = 0
		Me.txt_備考07.Name = "txt_備考07"
		Me.txt_備考07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考07.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考07.TabIndex = 1007
		'lbl_行07
		Me.lbl_行07.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行07.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行07.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行07.ForeColor = System.Drawing.Color.White
		Me.lbl_行07.Location = New System.Drawing.Point(20, 252)
		Me.lbl_行07.Name = "lbl_行07"
		Me.lbl_行07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行07.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行07.TabIndex = 1009
		Me.lbl_行07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険07
		Me.txt_保険07.AcceptsReturn = True
		Me.txt_保険07.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険07.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険07.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険07.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険07.Location = New System.Drawing.Point(373, 252)
		Me.txt_保険07.MaxLength = 10
		Me.txt_保険07.Name = "txt_保険07"
		Me.txt_保険07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険07.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険07.TabIndex = 1008
		Me.txt_保険07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合07
		Me.txt_給付割合07.AcceptsReturn = True
		Me.txt_給付割合07.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合07.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合07.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合07.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合07.Location = New System.Drawing.Point(329, 252)
		Me.txt_給付割合07.MaxLength = 2
		Me.txt_給付割合07.Name = "txt_給付割合07"
		Me.txt_給付割合07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合07.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合07.TabIndex = 1006
		Me.txt_給付割合07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別07
		Me.cmb_保険種別07.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別07.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別07.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別07.Location = New System.Drawing.Point(263, 252)
		Me.cmb_保険種別07.Name = "cmb_保険種別07"
		Me.cmb_保険種別07.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別07.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別07.TabIndex = 1005
		'txt_保険外06
		Me.txt_保険外06.AcceptsReturn = True
		Me.txt_保険外06.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外06.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外06.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外06.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外06.Location = New System.Drawing.Point(454, 226)
		Me.txt_保険外06.MaxLength = 10
		Me.txt_保険外06.Name = "txt_保険外06"
		Me.txt_保険外06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外06.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外06.TabIndex = 1003
		Me.txt_保険外06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名06
		Me.txt_患者名06.AcceptsReturn = True
		Me.txt_患者名06.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名06.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名06.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名06.Location = New System.Drawing.Point(57, 226)
		Me.txt_患者名06.MaxLength = 0
		Me.txt_患者名06.Name = "txt_患者名06"
		Me.txt_患者名06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名06.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名06.TabIndex = 1002
		'txt_備考06
		Me.txt_備考06.AcceptsReturn = True
		Me.txt_備考06.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考06.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考06.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考06.Location = New System.Drawing.Point(618, 226)
		Me.txt_備考06.MaxLength = 0
		Me.txt_備考06.Name = "txt_備考06"
		Me.txt_備考06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考06.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考06.TabIndex = 999
		'lbl_行06
		Me.lbl_行06.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行06.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行06.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行06.ForeColor = System.Drawing.Color.White
		Me.lbl_行06.Location = New System.Drawing.Point(20, 226)
		Me.lbl_行06.Name = "lbl_行06"
		Me.lbl_行06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行06.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行06.TabIndex = 1001
		Me.lbl_行06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険06
		Me.txt_保険06.AcceptsReturn = True
		Me.txt_保険06.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険06.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険06.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険06.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険06.Location = New System.Drawing.Point(373, 226)
		Me.txt_保険06.MaxLength = 10
		Me.txt_保険06.Name = "txt_保険06"
		Me.txt_保険06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険06.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険06.TabIndex = 1000
		Me.txt_保険06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合06
		Me.txt_給付割合06.AcceptsReturn = True
		Me.txt_給付割合06.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合06.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合06.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合06.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合06.Location = New System.Drawing.Point(329, 226)
		Me.txt_給付割合06.MaxLength = 2
		Me.txt_給付割合06.Name = "txt_給付割合06"
		Me.txt_給付割合06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合06.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合06.TabIndex = 998
		Me.txt_給付割合06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別06
		Me.cmb_保険種別06.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別06.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別06.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別06.Location = New System.Drawing.Point(263, 226)
		Me.cmb_保険種別06.Name = "cmb_保険種別06"
		Me.cmb_保険種別06.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別06.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別06.TabIndex = 997
		'txt_保険外05
		Me.txt_保険外05.AcceptsReturn = True
		Me.txt_保険外05.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外05.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外05.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外05.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外05.Location = New System.Drawing.Point(454, 200)
		Me.txt_保険外05.MaxLength = 10
		Me.txt_保険外05.Name = "txt_保険外05"
		Me.txt_保険外05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外05.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外05.TabIndex = 995
		Me.txt_保険外05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名05
		Me.txt_患者名05.AcceptsReturn = True
		Me.txt_患者名05.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名05.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名05.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名05.Location = New System.Drawing.Point(57, 200)
		Me.txt_患者名05.MaxLength = 0
		Me.txt_患者名05.Name = "txt_患者名05"
		Me.txt_患者名05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名05.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名05.TabIndex = 994
		'txt_備考05
		Me.txt_備考05.AcceptsReturn = True
		Me.txt_備考05.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考05.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考05.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考05.Location = New System.Drawing.Point(618, 200)
		Me.txt_備考05.MaxLength = 0
		Me.txt_備考05.Name = "txt_備考05"
		Me.txt_備考05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考05.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考05.TabIndex = 991
		'lbl_行05
		Me.lbl_行05.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行05.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行05.ForeColor = System.Drawing.Color.White
		Me.lbl_行05.Location = New System.Drawing.Point(20, 200)
		Me.lbl_行05.Name = "lbl_行05"
		Me.lbl_行05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行05.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行05.TabIndex = 993
		Me.lbl_行05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険05
		Me.txt_保険05.AcceptsReturn = True
		Me.txt_保険05.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険05.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険05.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険05.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険05.Location = New System.Drawing.Point(373, 200)
		Me.txt_保険05.MaxLength = 10
		Me.txt_保険05.Name = "txt_保険05"
		Me.txt_保険05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険05.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険05.TabIndex = 992
		Me.txt_保険05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合05
		Me.txt_給付割合05.AcceptsReturn = True
		Me.txt_給付割合05.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合05.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合05.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合05.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合05.Location = New System.Drawing.Point(329, 200)
		Me.txt_給付割合05.MaxLength = 2
		Me.txt_給付割合05.Name = "txt_給付割合05"
		Me.txt_給付割合05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合05.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合05.TabIndex = 990
		Me.txt_給付割合05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別05
		Me.cmb_保険種別05.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別05.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別05.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別05.Location = New System.Drawing.Point(263, 200)
		Me.cmb_保険種別05.Name = "cmb_保険種別05"
		Me.cmb_保険種別05.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別05.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別05.TabIndex = 989
		'txt_保険外04
		Me.txt_保険外04.AcceptsReturn = True
		Me.txt_保険外04.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外04.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外04.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外04.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外04.Location = New System.Drawing.Point(454, 172)
		Me.txt_保険外04.MaxLength = 10
		Me.txt_保険外04.Name = "txt_保険外04"
		Me.txt_保険外04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外04.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外04.TabIndex = 987
		Me.txt_保険外04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名04
		Me.txt_患者名04.AcceptsReturn = True
		Me.txt_患者名04.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名04.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名04.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名04.Location = New System.Drawing.Point(57, 172)
		Me.txt_患者名04.MaxLength = 0
		Me.txt_患者名04.Name = "txt_患者名04"
		Me.txt_患者名04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名04.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名04.TabIndex = 986
		'txt_備考04
		Me.txt_備考04.AcceptsReturn = True
		Me.txt_備考04.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考04.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考04.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考04.Location = New System.Drawing.Point(618, 172)
		Me.txt_備考04.MaxLength = 0
		Me.txt_備考04.Name = "txt_備考04"
		Me.txt_備考04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考04.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考04.TabIndex = 983
		'lbl_行04
		Me.lbl_行04.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行04.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行04.ForeColor = System.Drawing.Color.White
		Me.lbl_行04.Location = New System.Drawing.Point(20, 172)
		Me.lbl_行04.Name = "lbl_行04"
		Me.lbl_行04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行04.Size = New System.Drawing.Size(37, 27)
		Me.lbl_行04.TabIndex = 985
		Me.lbl_行04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険04
		Me.txt_保険04.AcceptsReturn = True
		Me.txt_保険04.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険04.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険04.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険04.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険04.Location = New System.Drawing.Point(373, 172)
		Me.txt_保険04.MaxLength = 10
		Me.txt_保険04.Name = "txt_保険04"
		Me.txt_保険04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険04.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険04.TabIndex = 984
		Me.txt_保険04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合04
		Me.txt_給付割合04.AcceptsReturn = True
		Me.txt_給付割合04.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合04.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合04.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合04.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合04.Location = New System.Drawing.Point(329, 172)
		Me.txt_給付割合04.MaxLength = 2
		Me.txt_給付割合04.Name = "txt_給付割合04"
		Me.txt_給付割合04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合04.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合04.TabIndex = 982
		Me.txt_給付割合04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別04
		Me.cmb_保険種別04.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別04.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別04.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別04.Location = New System.Drawing.Point(263, 172)
		Me.cmb_保険種別04.Name = "cmb_保険種別04"
		Me.cmb_保険種別04.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別04.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別04.TabIndex = 981
		'txt_保険外03
		Me.txt_保険外03.AcceptsReturn = True
		Me.txt_保険外03.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外03.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外03.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外03.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外03.Location = New System.Drawing.Point(454, 146)
		Me.txt_保険外03.MaxLength = 10
		Me.txt_保険外03.Name = "txt_保険外03"
		Me.txt_保険外03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外03.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外03.TabIndex = 979
		Me.txt_保険外03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名03
		Me.txt_患者名03.AcceptsReturn = True
		Me.txt_患者名03.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名03.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名03.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名03.Location = New System.Drawing.Point(57, 146)
		Me.txt_患者名03.MaxLength = 0
		Me.txt_患者名03.Name = "txt_患者名03"
		Me.txt_患者名03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名03.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名03.TabIndex = 978
		'txt_備考03
		Me.txt_備考03.AcceptsReturn = True
		Me.txt_備考03.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考03.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考03.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考03.Location = New System.Drawing.Point(618, 146)
		Me.txt_備考03.MaxLength = 0
		Me.txt_備考03.Name = "txt_備考03"
		Me.txt_備考03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考03.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考03.TabIndex = 975
		'lbl_行03
		Me.lbl_行03.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行03.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行03.ForeColor = System.Drawing.Color.White
		Me.lbl_行03.Location = New System.Drawing.Point(20, 146)
		Me.lbl_行03.Name = "lbl_行03"
		Me.lbl_行03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行03.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行03.TabIndex = 977
		Me.lbl_行03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険03
		Me.txt_保険03.AcceptsReturn = True
		Me.txt_保険03.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険03.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険03.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険03.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険03.Location = New System.Drawing.Point(373, 146)
		Me.txt_保険03.MaxLength = 10
		Me.txt_保険03.Name = "txt_保険03"
		Me.txt_保険03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険03.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険03.TabIndex = 976
		Me.txt_保険03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合03
		Me.txt_給付割合03.AcceptsReturn = True
		Me.txt_給付割合03.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合03.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合03.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合03.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合03.Location = New System.Drawing.Point(329, 146)
		Me.txt_給付割合03.MaxLength = 2
		Me.txt_給付割合03.Name = "txt_給付割合03"
		Me.txt_給付割合03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合03.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合03.TabIndex = 974
		Me.txt_給付割合03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別03
		Me.cmb_保険種別03.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別03.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別03.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別03.Location = New System.Drawing.Point(263, 146)
		Me.cmb_保険種別03.Name = "cmb_保険種別03"
		Me.cmb_保険種別03.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別03.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別03.TabIndex = 973
		'txt_保険外02
		Me.txt_保険外02.AcceptsReturn = True
		Me.txt_保険外02.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外02.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外02.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外02.Location = New System.Drawing.Point(454, 120)
		Me.txt_保険外02.MaxLength = 10
		Me.txt_保険外02.Name = "txt_保険外02"
		Me.txt_保険外02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外02.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外02.TabIndex = 971
		Me.txt_保険外02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名02
		Me.txt_患者名02.AcceptsReturn = True
		Me.txt_患者名02.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名02.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名02.Location = New System.Drawing.Point(57, 120)
		Me.txt_患者名02.MaxLength = 0
		Me.txt_患者名02.Name = "txt_患者名02"
		Me.txt_患者名02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名02.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名02.TabIndex = 970
		'txt_備考02
		Me.txt_備考02.AcceptsReturn = True
		Me.txt_備考02.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考02.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考02.Location = New System.Drawing.Point(618, 120)
		Me.txt_備考02.MaxLength = 0
		Me.txt_備考02.Name = "txt_備考02"
		Me.txt_備考02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考02.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考02.TabIndex = 967
		'lbl_行02
		Me.lbl_行02.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行02.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行02.ForeColor = System.Drawing.Color.White
		Me.lbl_行02.Location = New System.Drawing.Point(20, 120)
		Me.lbl_行02.Name = "lbl_行02"
		Me.lbl_行02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行02.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行02.TabIndex = 969
		Me.lbl_行02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険02
		Me.txt_保険02.AcceptsReturn = True
		Me.txt_保険02.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険02.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険02.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険02.Location = New System.Drawing.Point(373, 120)
		Me.txt_保険02.MaxLength = 10
		Me.txt_保険02.Name = "txt_保険02"
		Me.txt_保険02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険02.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険02.TabIndex = 968
		Me.txt_保険02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合02
		Me.txt_給付割合02.AcceptsReturn = True
		Me.txt_給付割合02.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合02.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合02.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合02.Location = New System.Drawing.Point(329, 120)
		Me.txt_給付割合02.MaxLength = 2
		Me.txt_給付割合02.Name = "txt_給付割合02"
		Me.txt_給付割合02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合02.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合02.TabIndex = 966
		Me.txt_給付割合02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別02
		Me.cmb_保険種別02.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別02.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別02.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別02.Location = New System.Drawing.Point(263, 120)
		Me.cmb_保険種別02.Name = "cmb_保険種別02"
		Me.cmb_保険種別02.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別02.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別02.TabIndex = 965
		'txt_保険外01
		Me.txt_保険外01.AcceptsReturn = True
		Me.txt_保険外01.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外01.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外01.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外01.Location = New System.Drawing.Point(454, 94)
		Me.txt_保険外01.MaxLength = 10
		Me.txt_保険外01.Name = "txt_保険外01"
		Me.txt_保険外01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外01.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外01.TabIndex = 963
		Me.txt_保険外01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_患者名01
		Me.txt_患者名01.AcceptsReturn = True
		Me.txt_患者名01.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名01.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名01.Location = New System.Drawing.Point(57, 94)
		Me.txt_患者名01.MaxLength = 0
		Me.txt_患者名01.Name = "txt_患者名01"
		Me.txt_患者名01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名01.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名01.TabIndex = 962
		'txt_備考01
		Me.txt_備考01.AcceptsReturn = True
		Me.txt_備考01.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考01.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考01.Location = New System.Drawing.Point(618, 94)
		Me.txt_備考01.MaxLength = 0
		Me.txt_備考01.Name = "txt_備考01"
		Me.txt_備考01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考01.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考01.TabIndex = 959
		'lbl_行01
		Me.lbl_行01.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行01.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行01.ForeColor = System.Drawing.Color.White
		Me.lbl_行01.Location = New System.Drawing.Point(20, 94)
		Me.lbl_行01.Name = "lbl_行01"
		Me.lbl_行01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行01.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行01.TabIndex = 961
		Me.lbl_行01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険01
		Me.txt_保険01.AcceptsReturn = True
		Me.txt_保険01.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険01.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険01.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険01.Location = New System.Drawing.Point(373, 94)
		Me.txt_保険01.MaxLength = 10
		Me.txt_保険01.Name = "txt_保険01"
		Me.txt_保険01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険01.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険01.TabIndex = 960
		Me.txt_保険01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'txt_給付割合01
		Me.txt_給付割合01.AcceptsReturn = True
		Me.txt_給付割合01.BackColor = System.Drawing.SystemColors.Window
		Me.txt_給付割合01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_給付割合01.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_給付割合01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_給付割合01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_給付割合01.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_給付割合01.Location = New System.Drawing.Point(329, 94)
		Me.txt_給付割合01.MaxLength = 2
		Me.txt_給付割合01.Name = "txt_給付割合01"
		Me.txt_給付割合01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_給付割合01.Size = New System.Drawing.Size(43, 26)
		Me.txt_給付割合01.TabIndex = 958
		Me.txt_給付割合01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'cmb_保険種別01
		Me.cmb_保険種別01.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別01.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別01.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別01.Location = New System.Drawing.Point(263, 94)
		Me.cmb_保険種別01.Name = "cmb_保険種別01"
		Me.cmb_保険種別01.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別01.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別01.TabIndex = 957
		'txt_保険外00
		Me.txt_保険外00.AcceptsReturn = True
		Me.txt_保険外00.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険外00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険外00.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険外00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険外00.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険外00.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険外00.Location = New System.Drawing.Point(454, 68)
		Me.txt_保険外00.MaxLength = 10
		Me.txt_保険外00.Name = "txt_保険外00"
		Me.txt_保険外00.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険外00.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険外00.TabIndex = 955
		Me.txt_保険外00.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'Label8
		Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label8.ForeColor = System.Drawing.Color.White
		Me.Label8.Location = New System.Drawing.Point(330, 17)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(43, 50)
		Me.Label8.TabIndex = 954
		Me.Label8.Text = "給付" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "割合"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_患者名00
		Me.txt_患者名00.AcceptsReturn = True
		Me.txt_患者名00.BackColor = System.Drawing.SystemColors.Window
		Me.txt_患者名00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_患者名00.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_患者名00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_患者名00.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_患者名00.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_患者名00.Location = New System.Drawing.Point(57, 68)
		Me.txt_患者名00.MaxLength = 0
		Me.txt_患者名00.Name = "txt_患者名00"
		Me.txt_患者名00.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_患者名00.Size = New System.Drawing.Size(205, 26)
		Me.txt_患者名00.TabIndex = 953
		'txt_備考00
		Me.txt_備考00.AcceptsReturn = True
		Me.txt_備考00.BackColor = System.Drawing.SystemColors.Window
		Me.txt_備考00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_備考00.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_備考00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_備考00.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_備考00.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txt_備考00.Location = New System.Drawing.Point(618, 68)
		Me.txt_備考00.MaxLength = 0
		Me.txt_備考00.Name = "txt_備考00"
		Me.txt_備考00.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_備考00.Size = New System.Drawing.Size(307, 26)
		Me.txt_備考00.TabIndex = 4
		'lbl_G合計金額
		Me.lbl_G合計金額.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
		Me.lbl_G合計金額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lbl_G合計金額.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_G合計金額.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_G合計金額.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lbl_G合計金額.Location = New System.Drawing.Point(535, 465)
		Me.lbl_G合計金額.Name = "lbl_G合計金額"
		Me.lbl_G合計金額.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_G合計金額.Size = New System.Drawing.Size(82, 30)
		Me.lbl_G合計金額.TabIndex = 941
		Me.lbl_G合計金額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'Label10
		Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label10.ForeColor = System.Drawing.Color.White
		Me.Label10.Location = New System.Drawing.Point(263, 465)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(110, 31)
		Me.Label10.TabIndex = 940
		Me.Label10.Text = "合　計"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'Label9
		Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label9.ForeColor = System.Drawing.Color.White
		Me.Label9.Location = New System.Drawing.Point(20, 17)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(36, 50)
		Me.Label9.TabIndex = 939
		Me.Label9.Text = "行"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'lbl_行00
		Me.lbl_行00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_行00.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_行00.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_行00.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_行00.ForeColor = System.Drawing.Color.White
		Me.lbl_行00.Location = New System.Drawing.Point(20, 68)
		Me.lbl_行00.Name = "lbl_行00"
		Me.lbl_行00.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_行00.Size = New System.Drawing.Size(37, 26)
		Me.lbl_行00.TabIndex = 933
		Me.lbl_行00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'Label1
		Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(263, 17)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(66, 50)
		Me.Label1.TabIndex = 932
		Me.Label1.Text = "保険" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "種別"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_保険00
		Me.txt_保険00.AcceptsReturn = True
		Me.txt_保険00.BackColor = System.Drawing.SystemColors.Window
		Me.txt_保険00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_保険00.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_保険00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_保険00.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_保険00.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_保険00.Location = New System.Drawing.Point(373, 68)
		Me.txt_保険00.MaxLength = 10
		Me.txt_保険00.Name = "txt_保険00"
		Me.txt_保険00.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_保険00.Size = New System.Drawing.Size(82, 26)
		Me.txt_保険00.TabIndex = 6
		Me.txt_保険00.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'cmb_保険種別00
		Me.cmb_保険種別00.BackColor = System.Drawing.SystemColors.Window
		Me.cmb_保険種別00.Cursor = System.Windows.Forms.Cursors.Default
		Me.cmb_保険種別00.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb_保険種別00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.cmb_保険種別00.ForeColor = System.Drawing.SystemColors.WindowText
		Me.cmb_保険種別00.Location = New System.Drawing.Point(263, 68)
		Me.cmb_保険種別00.Name = "cmb_保険種別00"
		Me.cmb_保険種別00.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cmb_保険種別00.Size = New System.Drawing.Size(67, 27)
		Me.cmb_保険種別00.TabIndex = 2
		'ToolStrip見出
		Me.ToolStrip見出.AutoSize = False
		Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
		Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
		Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_施術者名, Me.lbl_当月度})
		Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
		Me.ToolStrip見出.Name = "ToolStrip見出"
		Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
		Me.ToolStrip見出.TabIndex = 6
		Me.ToolStrip見出.Text = "ToolStrip1"
		'ToolStripLabel1
		Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
		Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
		Me.ToolStripLabel1.Name = "ToolStripLabel1"
		Me.ToolStripLabel1.Size = New System.Drawing.Size(99, 37)
		Me.ToolStripLabel1.Text = "日計表"
		Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'lbl_施術者名
		Me.lbl_施術者名.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
		Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!)
		Me.lbl_施術者名.ForeColor = System.Drawing.Color.White
		Me.lbl_施術者名.Name = "lbl_施術者名"
		Me.lbl_施術者名.Size = New System.Drawing.Size(120, 37)
		Me.lbl_施術者名.Text = "施術者名"
		'lbl_当月度
		Me.lbl_当月度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_当月度.ForeColor = System.Drawing.Color.White
		Me.lbl_当月度.Name = "lbl_当月度"
		Me.lbl_当月度.Size = New System.Drawing.Size(128, 37)
		Me.lbl_当月度.Text = "[ 88月度 ]"
		Me.lbl_当月度.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'lbl_日付
		Me.lbl_日付.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.lbl_日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl_日付.Cursor = System.Windows.Forms.Cursors.Default
		Me.lbl_日付.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lbl_日付.ForeColor = System.Drawing.Color.White
		Me.lbl_日付.Location = New System.Drawing.Point(17, 55)
		Me.lbl_日付.Name = "lbl_日付"
		Me.lbl_日付.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lbl_日付.Size = New System.Drawing.Size(106, 27)
		Me.lbl_日付.TabIndex = 383
		Me.lbl_日付.Text = "日付"
		Me.lbl_日付.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'txt_日付
		Me.txt_日付.AcceptsReturn = True
		Me.txt_日付.BackColor = System.Drawing.SystemColors.Window
		Me.txt_日付.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txt_日付.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txt_日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txt_日付.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txt_日付.ImeMode = System.Windows.Forms.ImeMode.Disable
		Me.txt_日付.Location = New System.Drawing.Point(123, 55)
		Me.txt_日付.MaxLength = 2
		Me.txt_日付.Name = "txt_日付"
		Me.txt_日付.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txt_日付.Size = New System.Drawing.Size(34, 26)
		Me.txt_日付.TabIndex = 0
		Me.txt_日付.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'Label25
		Me.Label25.AutoSize = True
		Me.Label25.BackColor = System.Drawing.SystemColors.Control
		Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label25.ForeColor = System.Drawing.Color.Red
		Me.Label25.Location = New System.Drawing.Point(13, 83)
		Me.Label25.Name = "Label25"
		Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label25.Size = New System.Drawing.Size(223, 13)
		Me.Label25.TabIndex = 944
		Me.Label25.Text = "★AutoScalemodeは、DPI設定にする！"
		Me.Label25.Visible = False
		'_Label_13
		Me._Label_13.AutoSize = True
		Me._Label_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me._Label_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label_13.Location = New System.Drawing.Point(160, 62)
		Me._Label_13.Name = "_Label_13"
		Me._Label_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_13.Size = New System.Drawing.Size(24, 16)
		Me._Label_13.TabIndex = 945
		Me._Label_13.Text = "日"
		'Btn_終了
		Me.Btn_終了.BackColor = System.Drawing.SystemColors.Control
		Me.Btn_終了.Cursor = System.Windows.Forms.Cursors.Default
		Me.Btn_終了.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Btn_終了.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Btn_終了.Image = CType(resources.GetObject("Btn_終了.Image"), System.Drawing.Image)
		Me.Btn_終了.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Btn_終了.Location = New System.Drawing.Point(866, 43)
		Me.Btn_終了.Name = "Btn_終了"
		Me.Btn_終了.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Btn_終了.Size = New System.Drawing.Size(120, 50)
		Me.Btn_終了.TabIndex = 5
		Me.Btn_終了.Text = "終了 ESC"
		Me.Btn_終了.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Btn_終了.UseVisualStyleBackColor = False
		'Btn_保存
		Me.Btn_保存.BackColor = System.Drawing.SystemColors.Control
		Me.Btn_保存.Cursor = System.Windows.Forms.Cursors.Default
		Me.Btn_保存.Enabled = False
		Me.Btn_保存.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Btn_保存.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Btn_保存.Image = CType(resources.GetObject("Btn_保存.Image"), System.Drawing.Image)
		Me.Btn_保存.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.Btn_保存.Location = New System.Drawing.Point(741, 43)
		Me.Btn_保存.Name = "Btn_保存"
		Me.Btn_保存.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Btn_保存.Size = New System.Drawing.Size(120, 50)
		Me.Btn_保存.TabIndex = 4
		Me.Btn_保存.Text = "保存 F12"
		Me.Btn_保存.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.Btn_保存.UseVisualStyleBackColor = False
		'Btn_行削除
		Me.Btn_行削除.BackColor = System.Drawing.SystemColors.Control
		Me.Btn_行削除.Cursor = System.Windows.Forms.Cursors.Default
		Me.Btn_行削除.Enabled = False
		Me.Btn_行削除.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Btn_行削除.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Btn_行削除.Image = CType(resources.GetObject("Btn_行削除.Image"), System.Drawing.Image)
		Me.Btn_行削除.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Btn_行削除.Location = New System.Drawing.Point(576, 52)
		Me.Btn_行削除.Name = "Btn_行削除"
		Me.Btn_行削除.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Btn_行削除.Size = New System.Drawing.Size(62, 41)
		Me.Btn_行削除.TabIndex = 3
		Me.Btn_行削除.Text = "行削除"
		Me.Btn_行削除.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.Btn_行削除.UseVisualStyleBackColor = False
		'Btn_行挿入
		Me.Btn_行挿入.BackColor = System.Drawing.SystemColors.Control
		Me.Btn_行挿入.Cursor = System.Windows.Forms.Cursors.Default
		Me.Btn_行挿入.Enabled = False
		Me.Btn_行挿入.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Btn_行挿入.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Btn_行挿入.Image = CType(resources.GetObject("Btn_行挿入.Image"), System.Drawing.Image)
		Me.Btn_行挿入.ImageAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Btn_行挿入.Location = New System.Drawing.Point(514, 52)
		Me.Btn_行挿入.Name = "Btn_行挿入"
		Me.Btn_行挿入.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Btn_行挿入.Size = New System.Drawing.Size(62, 41)
		Me.Btn_行挿入.TabIndex = 2
		Me.Btn_行挿入.Text = "行挿入"
		Me.Btn_行挿入.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me.Btn_行挿入.UseVisualStyleBackColor = False
		'日計表
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.ClientSize = New System.Drawing.Size(1004, 658)
		Me.Controls.Add(Me.Btn_行削除)
		Me.Controls.Add(Me.Btn_行挿入)
		Me.Controls.Add(Me.Btn_終了)
		Me.Controls.Add(Me.Btn_保存)
		Me.Controls.Add(Me._Label_13)
		Me.Controls.Add(Me.Label25)
		Me.Controls.Add(Me.lbl_日付)
		Me.Controls.Add(Me.txt_日付)
		Me.Controls.Add(Me.ToolStrip見出)
		Me.Controls.Add(Me.mPanel)
		Me.Controls.Add(Me.StatusStrip)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.KeyPreview = True
		Me.MaximizeBox = False
		Me.Name = "日計表"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "日計表"
		Me.StatusStrip.ResumeLayout(False)
		Me.StatusStrip.PerformLayout()
		Me.mPanel.ResumeLayout(False)
		Me.mPanel.PerformLayout()
		Me.ToolStrip見出.ResumeLayout(False)
		Me.ToolStrip見出.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
End Class
