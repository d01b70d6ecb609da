<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 様式印刷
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(様式印刷))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RBtn_鍼灸 = New System.Windows.Forms.RadioButton()
        Me.RBtn_マッサージ = New System.Windows.Forms.RadioButton()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Chk_施術録表 = New System.Windows.Forms.CheckBox()
        Me.Chk_施術録裏 = New System.Windows.Forms.CheckBox()
        Me.Chk_福祉 = New System.Windows.Forms.CheckBox()
        Me.Chk_データ入力用シート = New System.Windows.Forms.CheckBox()
        Me.Chk_総括表 = New System.Windows.Forms.CheckBox()
        Me.Btn_チェックOFF = New System.Windows.Forms.Button()
        Me.Btn_チェックON = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.印刷枚数 = New System.Windows.Forms.TextBox()
        Me.Btn_プレビュー = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_見出1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Chk_領収書 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Chk_福祉送付書 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Chk_状態記入書 = New System.Windows.Forms.CheckBox()
        Me.Chk_往療内訳表 = New System.Windows.Forms.CheckBox()
        Me.Chk_施術報告書 = New System.Windows.Forms.CheckBox()
        Me.Chk_レセプト = New System.Windows.Forms.CheckBox()
        Me.Chk_総括票1国保 = New System.Windows.Forms.CheckBox()
        Me.Chk_総括票2国保 = New System.Windows.Forms.CheckBox
        Me.Chk_総括票2 = New System.Windows.Forms.CheckBox
        Me.Chk_日計表 = New System.Windows.Forms.CheckBox()
        Me.Chk_領収書明細書 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Chk_レセプト旧 = New System.Windows.Forms.CheckBox()
        Me.StatusStrip.SuspendLayout
        Me.ToolStrip見出.SuspendLayout
        Me.SuspendLayout
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 497)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(946, 23)
        Me.StatusStrip.TabIndex = 54
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("メイリオ", 9!)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(116, 18)
        Me.ToolStripStatusLabel.Text = "様式印刷　起動中..."
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = false
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(946, 40)
        Me.ToolStrip見出.TabIndex = 24
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(128, 37)
        Me.ToolStripLabel1.Text = "様式印刷"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        'RBtn_鍼灸
        '
        Me.RBtn_鍼灸.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBtn_鍼灸.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.RBtn_鍼灸.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtn_鍼灸.Location = New System.Drawing.Point(616, 334)
        Me.RBtn_鍼灸.Name = "RBtn_鍼灸"
        Me.RBtn_鍼灸.Size = New System.Drawing.Size(111, 45)
        Me.RBtn_鍼灸.TabIndex = 20
        Me.RBtn_鍼灸.Text = "鍼　灸"
        Me.RBtn_鍼灸.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBtn_鍼灸.UseVisualStyleBackColor = true
        '
        'RBtn_マッサージ
        '
        Me.RBtn_マッサージ.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBtn_マッサージ.Checked = true
        Me.RBtn_マッサージ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.RBtn_マッサージ.ForeColor = System.Drawing.Color.Navy
        Me.RBtn_マッサージ.Location = New System.Drawing.Point(616, 285)
        Me.RBtn_マッサージ.Name = "RBtn_マッサージ"
        Me.RBtn_マッサージ.Size = New System.Drawing.Size(111, 45)
        Me.RBtn_マッサージ.TabIndex = 19
        Me.RBtn_マッサージ.TabStop = true
        Me.RBtn_マッサージ.Text = "マッサージ"
        Me.RBtn_マッサージ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBtn_マッサージ.UseVisualStyleBackColor = true
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "鍼灸.png")
        Me.ImageList.Images.SetKeyName(1, "マッサージ.png")
        '
        'Chk_施術録表
        '
        Me.Chk_施術録表.AutoSize = true
        Me.Chk_施術録表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術録表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術録表.Location = New System.Drawing.Point(51, 104)
        Me.Chk_施術録表.Name = "Chk_施術録表"
        Me.Chk_施術録表.Size = New System.Drawing.Size(150, 23)
        Me.Chk_施術録表.TabIndex = 0
        Me.Chk_施術録表.Text = "施術録（表面）"
        Me.Chk_施術録表.UseVisualStyleBackColor = true
        '
        'Chk_施術録裏
        '
        Me.Chk_施術録裏.AutoSize = true
        Me.Chk_施術録裏.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術録裏.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術録裏.Location = New System.Drawing.Point(51, 140)
        Me.Chk_施術録裏.Name = "Chk_施術録裏"
        Me.Chk_施術録裏.Size = New System.Drawing.Size(150, 23)
        Me.Chk_施術録裏.TabIndex = 1
        Me.Chk_施術録裏.Text = "施術録（裏面）"
        Me.Chk_施術録裏.UseVisualStyleBackColor = true
        '
        'Chk_福祉
        '
        Me.Chk_福祉.AutoSize = true
        Me.Chk_福祉.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_福祉.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_福祉.Location = New System.Drawing.Point(330, 248)
        Me.Chk_福祉.Name = "Chk_福祉"
        Me.Chk_福祉.Size = New System.Drawing.Size(248, 23)
        Me.Chk_福祉.TabIndex = 12
        Me.Chk_福祉.Text = "福祉医療費助成金請求書"
        Me.Chk_福祉.UseVisualStyleBackColor = true
        '
        'Chk_データ入力用シート
        '
        Me.Chk_データ入力用シート.AutoSize = true
        Me.Chk_データ入力用シート.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_データ入力用シート.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_データ入力用シート.Location = New System.Drawing.Point(330, 356)
        Me.Chk_データ入力用シート.Name = "Chk_データ入力用シート"
        Me.Chk_データ入力用シート.Size = New System.Drawing.Size(192, 23)
        Me.Chk_データ入力用シート.TabIndex = 15
        Me.Chk_データ入力用シート.Text = "データ入力用シート"
        Me.Chk_データ入力用シート.UseVisualStyleBackColor = true
        '
        'Chk_総括表
        '
        Me.Chk_総括表.AutoSize = true
        Me.Chk_総括表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_総括表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_総括表.Location = New System.Drawing.Point(330, 104)
        Me.Chk_総括表.Name = "Chk_総括表"
        Me.Chk_総括表.Size = New System.Drawing.Size(88, 23)
        Me.Chk_総括表.TabIndex = 8
        Me.Chk_総括表.Text = "総括表"
        Me.Chk_総括表.UseVisualStyleBackColor = true
        '
        'Btn_チェックOFF
        '
        Me.Btn_チェックOFF.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10!)
        Me.Btn_チェックOFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_チェックOFF.Image = CType(resources.GetObject("Btn_チェックOFF.Image"),System.Drawing.Image)
        Me.Btn_チェックOFF.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_チェックOFF.Location = New System.Drawing.Point(114, 410)
        Me.Btn_チェックOFF.Name = "Btn_チェックOFF"
        Me.Btn_チェックOFF.Size = New System.Drawing.Size(86, 40)
        Me.Btn_チェックOFF.TabIndex = 18
        Me.Btn_チェックOFF.Text = "チェックOFF"
        Me.Btn_チェックOFF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_チェックOFF.UseVisualStyleBackColor = true
        '
        'Btn_チェックON
        '
        Me.Btn_チェックON.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10!)
        Me.Btn_チェックON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_チェックON.Image = CType(resources.GetObject("Btn_チェックON.Image"),System.Drawing.Image)
        Me.Btn_チェックON.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_チェックON.Location = New System.Drawing.Point(25, 410)
        Me.Btn_チェックON.Name = "Btn_チェックON"
        Me.Btn_チェックON.Size = New System.Drawing.Size(86, 40)
        Me.Btn_チェックON.TabIndex = 17
        Me.Btn_チェックON.Text = "チェックON"
        Me.Btn_チェックON.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_チェックON.UseVisualStyleBackColor = true
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(843, 345)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 615
        Me.Label12.Text = "枚印刷"
        '
        '印刷枚数
        '
        Me.印刷枚数.AcceptsReturn = true
        Me.印刷枚数.BackColor = System.Drawing.SystemColors.Window
        Me.印刷枚数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.印刷枚数.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.印刷枚数.Font = New System.Drawing.Font("ＭＳ ゴシック", 16!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.印刷枚数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.印刷枚数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印刷枚数.Location = New System.Drawing.Point(798, 335)
        Me.印刷枚数.MaxLength = 2
        Me.印刷枚数.Name = "印刷枚数"
        Me.印刷枚数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.印刷枚数.Size = New System.Drawing.Size(40, 29)
        Me.印刷枚数.TabIndex = 21
        Me.印刷枚数.Text = "1"
        Me.印刷枚数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_プレビュー
        '
        Me.Btn_プレビュー.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold)
        Me.Btn_プレビュー.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_プレビュー.Image = CType(resources.GetObject("Btn_プレビュー.Image"),System.Drawing.Image)
        Me.Btn_プレビュー.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_プレビュー.Location = New System.Drawing.Point(576, 426)
        Me.Btn_プレビュー.Name = "Btn_プレビュー"
        Me.Btn_プレビュー.Size = New System.Drawing.Size(166, 55)
        Me.Btn_プレビュー.TabIndex = 22
        Me.Btn_プレビュー.Text = "印刷プレビュー"
        Me.Btn_プレビュー.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_プレビュー.UseVisualStyleBackColor = true
        '
        'Btn_印刷
        '
        Me.Btn_印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold)
        Me.Btn_印刷.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_印刷.Image = CType(resources.GetObject("Btn_印刷.Image"),System.Drawing.Image)
        Me.Btn_印刷.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_印刷.Location = New System.Drawing.Point(751, 426)
        Me.Btn_印刷.Name = "Btn_印刷"
        Me.Btn_印刷.Size = New System.Drawing.Size(169, 55)
        Me.Btn_印刷.TabIndex = 23
        Me.Btn_印刷.Text = "印　刷"
        Me.Btn_印刷.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_印刷.UseVisualStyleBackColor = true
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(761, 380)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(156, 14)
        Me.Label1.TabIndex = 616
        Me.Label1.Text = "（ﾌﾟﾚﾋﾞｭｰは1枚だけ表示）"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_見出1
        '
        Me.lbl_見出1.AutoSize = true
        Me.lbl_見出1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_見出1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_見出1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lbl_見出1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_見出1.Location = New System.Drawing.Point(40, 65)
        Me.lbl_見出1.Name = "lbl_見出1"
        Me.lbl_見出1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_見出1.Size = New System.Drawing.Size(72, 20)
        Me.lbl_見出1.TabIndex = 618
        Me.lbl_見出1.Text = "印刷物"
        Me.lbl_見出1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(611, 252)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(89, 19)
        Me.Label2.TabIndex = 619
        Me.Label2.Text = "施術種別"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label3.Location = New System.Drawing.Point(596, 261)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(150, 139)
        Me.Label3.TabIndex = 667
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_領収書
        '
        Me.Chk_領収書.AutoSize = true
        Me.Chk_領収書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_領収書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_領収書.Location = New System.Drawing.Point(51, 248)
        Me.Chk_領収書.Name = "Chk_領収書"
        Me.Chk_領収書.Size = New System.Drawing.Size(88, 23)
        Me.Chk_領収書.TabIndex = 4
        Me.Chk_領収書.Text = "領収書"
        Me.Chk_領収書.UseVisualStyleBackColor = true
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(766, 300)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 19)
        Me.Label4.TabIndex = 670
        Me.Label4.Text = "印刷枚数"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label5.Location = New System.Drawing.Point(757, 309)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(163, 90)
        Me.Label5.TabIndex = 671
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_福祉送付書
        '
        Me.Chk_福祉送付書.AutoSize = true
        Me.Chk_福祉送付書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_福祉送付書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_福祉送付書.Location = New System.Drawing.Point(330, 284)
        Me.Chk_福祉送付書.Name = "Chk_福祉送付書"
        Me.Chk_福祉送付書.Size = New System.Drawing.Size(248, 23)
        Me.Chk_福祉送付書.TabIndex = 13
        Me.Chk_福祉送付書.Text = "福祉医療費助成金送付書"
        Me.Chk_福祉送付書.UseVisualStyleBackColor = true
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label6.Location = New System.Drawing.Point(25, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(559, 326)
        Me.Label6.TabIndex = 8
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_状態記入書
        '
        Me.Chk_状態記入書.AutoSize = true
        Me.Chk_状態記入書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_状態記入書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_状態記入書.Location = New System.Drawing.Point(51, 320)
        Me.Chk_状態記入書.Name = "Chk_状態記入書"
        Me.Chk_状態記入書.Size = New System.Drawing.Size(128, 23)
        Me.Chk_状態記入書.TabIndex = 6
        Me.Chk_状態記入書.Text = "状態記入書"
        Me.Chk_状態記入書.UseVisualStyleBackColor = true
        '
        'Chk_往療内訳表
        '
        Me.Chk_往療内訳表.AutoSize = true
        Me.Chk_往療内訳表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_往療内訳表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_往療内訳表.Location = New System.Drawing.Point(51, 356)
        Me.Chk_往療内訳表.Name = "Chk_往療内訳表"
        Me.Chk_往療内訳表.Size = New System.Drawing.Size(128, 23)
        Me.Chk_往療内訳表.TabIndex = 7
        Me.Chk_往療内訳表.Text = "往療内訳表"
        Me.Chk_往療内訳表.UseVisualStyleBackColor = true
        '
        'Chk_施術報告書
        '
        Me.Chk_施術報告書.AutoSize = true
        Me.Chk_施術報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術報告書.Location = New System.Drawing.Point(51, 212)
        Me.Chk_施術報告書.Name = "Chk_施術報告書"
        Me.Chk_施術報告書.Size = New System.Drawing.Size(128, 23)
        Me.Chk_施術報告書.TabIndex = 3
        Me.Chk_施術報告書.Text = "施術報告書"
        Me.Chk_施術報告書.UseVisualStyleBackColor = true
        '
        'Chk_レセプト
        '
        Me.Chk_レセプト.AutoSize = true
        Me.Chk_レセプト.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_レセプト.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_レセプト.Location = New System.Drawing.Point(51, 176)
        Me.Chk_レセプト.Name = "Chk_レセプト"
        Me.Chk_レセプト.Size = New System.Drawing.Size(275, 23)
        Me.Chk_レセプト.TabIndex = 2
        Me.Chk_レセプト.Text = "療養費支給申請書（レセプト）"
        Me.Chk_レセプト.UseVisualStyleBackColor = true
        '
        'Chk_総括票1国保
        '
        Me.Chk_総括票1国保.AutoSize = true
        Me.Chk_総括票1国保.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_総括票1国保.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_総括票1国保.Location = New System.Drawing.Point(330, 140)
        Me.Chk_総括票1国保.Name = "Chk_総括票1国保"
        Me.Chk_総括票1国保.Size = New System.Drawing.Size(210, 23)
        Me.Chk_総括票1国保.TabIndex = 9
        Me.Chk_総括票1国保.Text = "総括票（Ⅰ）国保連合"
        Me.Chk_総括票1国保.UseVisualStyleBackColor = true
        '
        'Chk_総括票2国保
        '
        Me.Chk_総括票2国保.AutoSize = true
        Me.Chk_総括票2国保.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_総括票2国保.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_総括票2国保.Location = New System.Drawing.Point(330, 176)
        Me.Chk_総括票2国保.Name = "Chk_総括票2国保"
        Me.Chk_総括票2国保.Size = New System.Drawing.Size(210, 23)
        Me.Chk_総括票2国保.TabIndex = 10
        Me.Chk_総括票2国保.Text = "総括票（Ⅱ）国保連合"
        Me.Chk_総括票2国保.UseVisualStyleBackColor = true
        '
        'Chk_総括票2
        '
        Me.Chk_総括票2.AutoSize = true
        Me.Chk_総括票2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_総括票2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_総括票2.Location = New System.Drawing.Point(330, 212)
        Me.Chk_総括票2.Name = "Chk_総括票2"
        Me.Chk_総括票2.Size = New System.Drawing.Size(189, 23)
        Me.Chk_総括票2.TabIndex = 11
        Me.Chk_総括票2.Text = "総括票（Ⅱ）その他"
        Me.Chk_総括票2.UseVisualStyleBackColor = true
        '
        'Chk_日計表
        '
        Me.Chk_日計表.AutoSize = true
        Me.Chk_日計表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_日計表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_日計表.Location = New System.Drawing.Point(330, 320)
        Me.Chk_日計表.Name = "Chk_日計表"
        Me.Chk_日計表.Size = New System.Drawing.Size(88, 23)
        Me.Chk_日計表.TabIndex = 14
        Me.Chk_日計表.Text = "日計表"
        Me.Chk_日計表.UseVisualStyleBackColor = true
        '
        'Chk_領収書明細書
        '
        Me.Chk_領収書明細書.AutoSize = true
        Me.Chk_領収書明細書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_領収書明細書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_領収書明細書.Location = New System.Drawing.Point(51, 284)
        Me.Chk_領収書明細書.Name = "Chk_領収書明細書"
        Me.Chk_領収書明細書.Size = New System.Drawing.Size(159, 23)
        Me.Chk_領収書明細書.TabIndex = 5
        Me.Chk_領収書明細書.Text = "領収書・明細書"
        Me.Chk_領収書明細書.UseVisualStyleBackColor = true
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(611, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(72, 20)
        Me.Label7.TabIndex = 673
        Me.Label7.Text = "旧様式"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        Me.Label8.Location = New System.Drawing.Point(596, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(324, 100)
        Me.Label8.TabIndex = 672
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_レセプト旧
        '
        Me.Chk_レセプト旧.AutoSize = true
        Me.Chk_レセプト旧.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.Chk_レセプト旧.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_レセプト旧.Location = New System.Drawing.Point(620, 104)
        Me.Chk_レセプト旧.Name = "Chk_レセプト旧"
        Me.Chk_レセプト旧.Size = New System.Drawing.Size(175, 23)
        Me.Chk_レセプト旧.TabIndex = 16
        Me.Chk_レセプト旧.Text = "レセプト（旧様式）"
        Me.Chk_レセプト旧.UseVisualStyleBackColor = true
        '
        '様式印刷
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 520)
        Me.Controls.Add(Me.Chk_レセプト旧)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Chk_領収書明細書)
        Me.Controls.Add(Me.Chk_日計表)
        Me.Controls.Add(Me.Chk_総括票2)
        Me.Controls.Add(Me.Chk_総括票2国保)
        Me.Controls.Add(Me.Chk_総括票1国保)
        Me.Controls.Add(Me.Chk_レセプト)
        Me.Controls.Add(Me.Chk_施術報告書)
        Me.Controls.Add(Me.Chk_往療内訳表)
        Me.Controls.Add(Me.Chk_状態記入書)
        Me.Controls.Add(Me.Chk_福祉送付書)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Chk_領収書)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RBtn_マッサージ)
        Me.Controls.Add(Me.RBtn_鍼灸)
        Me.Controls.Add(Me.Chk_総括表)
        Me.Controls.Add(Me.Chk_施術録表)
        Me.Controls.Add(Me.Btn_チェックOFF)
        Me.Controls.Add(Me.Btn_チェックON)
        Me.Controls.Add(Me.Chk_福祉)
        Me.Controls.Add(Me.Chk_データ入力用シート)
        Me.Controls.Add(Me.Chk_施術録裏)
        Me.Controls.Add(Me.lbl_見出1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_プレビュー)
        Me.Controls.Add(Me.印刷枚数)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = true
        Me.Name = "様式印刷"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "様式印刷"
        Me.StatusStrip.ResumeLayout(false)
        Me.StatusStrip.PerformLayout
        Me.ToolStrip見出.ResumeLayout(false)
        Me.ToolStrip見出.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Btn_ESC As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents Chk_施術録表 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_施術録裏 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_福祉 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_データ入力用シート As System.Windows.Forms.CheckBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents 印刷枚数 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_プレビュー As System.Windows.Forms.Button
    Friend WithEvents Btn_印刷 As System.Windows.Forms.Button
    Friend WithEvents Btn_チェックON As System.Windows.Forms.Button
    Friend WithEvents Btn_チェックOFF As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Chk_総括表 As System.Windows.Forms.CheckBox
    Friend WithEvents RBtn_鍼灸 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_マッサージ As System.Windows.Forms.RadioButton
    Public WithEvents lbl_見出1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Chk_領収書 As System.Windows.Forms.CheckBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Chk_福祉送付書 As System.Windows.Forms.CheckBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Chk_状態記入書 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_往療内訳表 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_施術報告書 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_レセプト As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_総括票1国保 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_総括票2国保 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_総括票2 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_日計表 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk_領収書明細書 As System.Windows.Forms.CheckBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Chk_レセプト旧 As System.Windows.Forms.CheckBox
End Class
