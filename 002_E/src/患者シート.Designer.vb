' The patient sheet's controls: every control that 患者シート declares (患者シート.PatientControls,
' .VisitControls and .BodyChartControls.Designer.vb, 患者シート.Fields.vb) is created and placed
' here, with the item lists and starting states the sheet's code reads.
Partial Class 患者シート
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

#Region "Windows フォーム デザイナーで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(患者シート))
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.処理区分 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.患者ID = New System.Windows.Forms.TextBox()
        Me.Btn_検索 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel左 = New System.Windows.Forms.Panel()
        Me.Panel右 = New System.Windows.Forms.Panel()
        Me.連続発行FLG = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Btn_削除 = New System.Windows.Forms.Button()
        Me.Btn_保存 = New System.Windows.Forms.Button()
        Me.Btn_ESC = New System.Windows.Forms.Button()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me._Label_1 = New System.Windows.Forms.Label()
        Me.患者名 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Opt_男性 = New System.Windows.Forms.RadioButton()
        Me.Opt_女性 = New System.Windows.Forms.RadioButton()
        Me._Label_19 = New System.Windows.Forms.Label()
        Me.カナ = New System.Windows.Forms.TextBox()
        Me._Label_23 = New System.Windows.Forms.Label()
        Me.年号 = New System.Windows.Forms.ComboBox()
        Me.年 = New System.Windows.Forms.TextBox()
        Me._Label_11 = New System.Windows.Forms.Label()
        Me.月 = New System.Windows.Forms.TextBox()
        Me._Label_12 = New System.Windows.Forms.Label()
        Me.日 = New System.Windows.Forms.TextBox()
        Me._Label_13 = New System.Windows.Forms.Label()
        Me.年齢 = New System.Windows.Forms.Label()
        Me._Label_14 = New System.Windows.Forms.Label()
        Me._Label_15 = New System.Windows.Forms.Label()
        Me.続柄 = New System.Windows.Forms.ComboBox()
        Me.Chk_世帯主でない本人 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me._Label_5 = New System.Windows.Forms.Label()
        Me.保険種別 = New System.Windows.Forms.ComboBox()
        Me.GroupBox_負担割合 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Opt_高齢負担1割 = New System.Windows.Forms.RadioButton()
        Me.Opt_高齢負担2割 = New System.Windows.Forms.RadioButton()
        Me.Opt_高齢負担3割 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Opt_負担3割 = New System.Windows.Forms.RadioButton()
        Me.Opt_負担2割 = New System.Windows.Forms.RadioButton()
        Me.Opt_負担なし = New System.Windows.Forms.RadioButton()
        Me._Label_24 = New System.Windows.Forms.Label()
        Me.まる福 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox_まる福自己負担 = New System.Windows.Forms.GroupBox()
        Me.Opt_自己負担なし = New System.Windows.Forms.RadioButton()
        Me.Opt_自己負担1割 = New System.Windows.Forms.RadioButton()
        Me.Opt_自己負担額 = New System.Windows.Forms.RadioButton()
        Me.自己負担額 = New System.Windows.Forms.TextBox()
        Me._Label_44 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox_保険施術別 = New System.Windows.Forms.GroupBox()
        Me.Opt_鍼灸 = New System.Windows.Forms.RadioButton()
        Me.Opt_マッサージ = New System.Windows.Forms.RadioButton()
        Me._Label_30 = New System.Windows.Forms.Label()
        Me.鍼灸施術内容 = New System.Windows.Forms.ComboBox()
        Me.GroupBox_電療 = New System.Windows.Forms.GroupBox()
        Me.Chk_電気針 = New System.Windows.Forms.CheckBox()
        Me.Chk_電気温灸器 = New System.Windows.Forms.CheckBox()
        Me.Chk_電気光線器具 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.マッサージ部位数 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.マッサージ部位数2 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.温罨法等 = New System.Windows.Forms.ComboBox()
        Me.GroupBox_変形 = New System.Windows.Forms.GroupBox()
        Me.Chk_右上肢 = New System.Windows.Forms.CheckBox()
        Me.Chk_左上肢 = New System.Windows.Forms.CheckBox()
        Me.Chk_右下肢 = New System.Windows.Forms.CheckBox()
        Me.Chk_左下肢 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Pic人体図 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox_人体図 = New System.Windows.Forms.GroupBox()
        Me.Chk_前右腕 = New System.Windows.Forms.CheckBox()
        Me.Chk_前右腕2 = New System.Windows.Forms.CheckBox()
        Me.Chk_前左腕 = New System.Windows.Forms.CheckBox()
        Me.Chk_前左腕2 = New System.Windows.Forms.CheckBox()
        Me.Chk_前体幹 = New System.Windows.Forms.CheckBox()
        Me.Chk_前体幹2 = New System.Windows.Forms.CheckBox()
        Me.Chk_前右足 = New System.Windows.Forms.CheckBox()
        Me.Chk_前右足2 = New System.Windows.Forms.CheckBox()
        Me.Chk_前左足 = New System.Windows.Forms.CheckBox()
        Me.Chk_前左足2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後首 = New System.Windows.Forms.CheckBox()
        Me.Chk_後首2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右肩 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右肩2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左肩 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左肩2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右腕 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右腕2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左腕 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左腕2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後体幹 = New System.Windows.Forms.CheckBox()
        Me.Chk_後体幹2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後腰 = New System.Windows.Forms.CheckBox()
        Me.Chk_後腰2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右足 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右足2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左足 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左足2 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox_往療 = New System.Windows.Forms.GroupBox()
        Me.Opt_往療なし = New System.Windows.Forms.RadioButton()
        Me.Opt_往療あり = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Chk_往療理由1 = New System.Windows.Forms.CheckBox()
        Me.Chk_往療理由2 = New System.Windows.Forms.CheckBox()
        Me.Chk_往療理由3 = New System.Windows.Forms.CheckBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.往療理由 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.施術所_行 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.施術所_前患家名 = New System.Windows.Forms.Label()
        Me.施術所_住所 = New System.Windows.Forms.Label()
        Me.施術所_距離 = New System.Windows.Forms.TextBox()
        Me.施術所_特別地域 = New System.Windows.Forms.CheckBox()
        Me.往療明細_行0 = New System.Windows.Forms.Label()
        Me.往療明細_往療ID0 = New System.Windows.Forms.TextBox()
        Me.往療明細_前患家名0 = New System.Windows.Forms.TextBox()
        Me.往療明細_住所0 = New System.Windows.Forms.TextBox()
        Me.往療明細_距離0 = New System.Windows.Forms.TextBox()
        Me.往療明細_特別地域0 = New System.Windows.Forms.CheckBox()
        Me.往療明細_行1 = New System.Windows.Forms.Label()
        Me.往療明細_往療ID1 = New System.Windows.Forms.TextBox()
        Me.往療明細_前患家名1 = New System.Windows.Forms.TextBox()
        Me.往療明細_住所1 = New System.Windows.Forms.TextBox()
        Me.往療明細_距離1 = New System.Windows.Forms.TextBox()
        Me.往療明細_特別地域1 = New System.Windows.Forms.CheckBox()
        Me.往療明細_行2 = New System.Windows.Forms.Label()
        Me.往療明細_往療ID2 = New System.Windows.Forms.TextBox()
        Me.往療明細_前患家名2 = New System.Windows.Forms.TextBox()
        Me.往療明細_住所2 = New System.Windows.Forms.TextBox()
        Me.往療明細_距離2 = New System.Windows.Forms.TextBox()
        Me.往療明細_特別地域2 = New System.Windows.Forms.CheckBox()
        Me.往療明細_行3 = New System.Windows.Forms.Label()
        Me.往療明細_往療ID3 = New System.Windows.Forms.TextBox()
        Me.往療明細_前患家名3 = New System.Windows.Forms.TextBox()
        Me.往療明細_住所3 = New System.Windows.Forms.TextBox()
        Me.往療明細_距離3 = New System.Windows.Forms.TextBox()
        Me.往療明細_特別地域3 = New System.Windows.Forms.CheckBox()
        Me.VScrollBar = New System.Windows.Forms.VScrollBar()
        Me.Btn_往療ID検索 = New System.Windows.Forms.Button()
        Me.Btn_行挿入 = New System.Windows.Forms.Button()
        Me.Btn_行削除 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Shape_前体幹 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_前右腕 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_前左腕 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_前右足 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_前左足 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後首 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後左肩 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後右肩 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後左腕 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後右腕 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後体幹 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後腰 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後左足 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後右足 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.ToolStrip見出.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.Panel左.SuspendLayout()
        Me.Panel右.SuspendLayout()
        Me.GroupBox_負担割合.SuspendLayout()
        Me.GroupBox_まる福自己負担.SuspendLayout()
        Me.GroupBox_保険施術別.SuspendLayout()
        Me.GroupBox_電療.SuspendLayout()
        Me.GroupBox_変形.SuspendLayout()
        Me.GroupBox_人体図.SuspendLayout()
        Me.GroupBox_往療.SuspendLayout()
        CType(Me.Pic人体図, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ToolStripLabel1.Text = "患者シート"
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
        'StatusBar
        '
        Me.StatusBar.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusBar.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 680)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(1004, 22)
        Me.StatusBar.TabIndex = 57
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.AutoSize = False
        Me.ToolStripStatusLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.ToolStripStatusLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(500, 22)
        Me.ToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(90, 27)
        Me.Label1.TabIndex = 901
        Me.Label1.Text = "処理区分"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '処理区分
        '
        Me.処理区分.BackColor = System.Drawing.SystemColors.Window
        Me.処理区分.Cursor = System.Windows.Forms.Cursors.Default
        Me.処理区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.処理区分.ForeColor = System.Drawing.SystemColors.WindowText
        Me.処理区分.Items.AddRange(New Object() {"1 新規", "2 修正", "3 削除", "4 複写", "9 終了"})
        Me.処理区分.Location = New System.Drawing.Point(99, 50)
        Me.処理区分.Name = "処理区分"
        Me.処理区分.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.処理区分.Size = New System.Drawing.Size(110, 27)
        Me.処理区分.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DimGray
        Me.Label9.Location = New System.Drawing.Point(99, 79)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.TabIndex = 902
        Me.Label9.Text = "（選んで Enter）"
        '
        'lbl_患者ID
        '
        Me.lbl_患者ID.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl_患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者ID.Enabled = False
        Me.lbl_患者ID.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID.ForeColor = System.Drawing.Color.White
        Me.lbl_患者ID.Location = New System.Drawing.Point(215, 50)
        Me.lbl_患者ID.Name = "lbl_患者ID"
        Me.lbl_患者ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者ID.Size = New System.Drawing.Size(70, 27)
        Me.lbl_患者ID.TabIndex = 903
        Me.lbl_患者ID.Text = "患者ID"
        Me.lbl_患者ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '患者ID
        '
        Me.患者ID.AcceptsReturn = True
        Me.患者ID.BackColor = System.Drawing.SystemColors.Window
        Me.患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.患者ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.患者ID.Enabled = False
        Me.患者ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.患者ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.患者ID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.患者ID.Location = New System.Drawing.Point(286, 50)
        Me.患者ID.MaxLength = 0
        Me.患者ID.Name = "患者ID"
        Me.患者ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.患者ID.Size = New System.Drawing.Size(62, 27)
        Me.患者ID.TabIndex = 1
        Me.患者ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_検索
        '
        Me.Btn_検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_検索.Enabled = False
        Me.Btn_検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_検索.Location = New System.Drawing.Point(350, 49)
        Me.Btn_検索.Name = "Btn_検索"
        Me.Btn_検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_検索.Size = New System.Drawing.Size(60, 29)
        Me.Btn_検索.TabIndex = 2
        Me.Btn_検索.Text = "検索"
        Me.Btn_検索.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Btn_検索.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(286, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.TabIndex = 904
        Me.Label10.Text = "（F1：検索）"
        '
        'Panel左
        '
        Me.Panel左.Controls.Add(Me.Label18)
        Me.Panel左.Controls.Add(Me._Label_1)
        Me.Panel左.Controls.Add(Me.患者名)
        Me.Panel左.Controls.Add(Me.Label2)
        Me.Panel左.Controls.Add(Me.Opt_男性)
        Me.Panel左.Controls.Add(Me.Opt_女性)
        Me.Panel左.Controls.Add(Me._Label_19)
        Me.Panel左.Controls.Add(Me.カナ)
        Me.Panel左.Controls.Add(Me._Label_23)
        Me.Panel左.Controls.Add(Me.年号)
        Me.Panel左.Controls.Add(Me.年)
        Me.Panel左.Controls.Add(Me._Label_11)
        Me.Panel左.Controls.Add(Me.月)
        Me.Panel左.Controls.Add(Me._Label_12)
        Me.Panel左.Controls.Add(Me.日)
        Me.Panel左.Controls.Add(Me._Label_13)
        Me.Panel左.Controls.Add(Me.年齢)
        Me.Panel左.Controls.Add(Me._Label_14)
        Me.Panel左.Controls.Add(Me._Label_15)
        Me.Panel左.Controls.Add(Me.続柄)
        Me.Panel左.Controls.Add(Me.Chk_世帯主でない本人)
        Me.Panel左.Controls.Add(Me.Label7)
        Me.Panel左.Controls.Add(Me.Label19)
        Me.Panel左.Controls.Add(Me._Label_5)
        Me.Panel左.Controls.Add(Me.保険種別)
        Me.Panel左.Controls.Add(Me.GroupBox_負担割合)
        Me.Panel左.Controls.Add(Me._Label_24)
        Me.Panel左.Controls.Add(Me.まる福)
        Me.Panel左.Controls.Add(Me.Label8)
        Me.Panel左.Controls.Add(Me.GroupBox_まる福自己負担)
        Me.Panel左.Controls.Add(Me.Label20)
        Me.Panel左.Controls.Add(Me.GroupBox_保険施術別)
        Me.Panel左.Controls.Add(Me._Label_30)
        Me.Panel左.Controls.Add(Me.鍼灸施術内容)
        Me.Panel左.Controls.Add(Me.GroupBox_電療)
        Me.Panel左.Controls.Add(Me.Label3)
        Me.Panel左.Controls.Add(Me.マッサージ部位数)
        Me.Panel左.Controls.Add(Me.Label4)
        Me.Panel左.Controls.Add(Me.マッサージ部位数2)
        Me.Panel左.Controls.Add(Me.Label17)
        Me.Panel左.Controls.Add(Me.温罨法等)
        Me.Panel左.Controls.Add(Me.GroupBox_変形)
        Me.Panel左.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel左.Enabled = False
        Me.Panel左.Location = New System.Drawing.Point(5, 97)
        Me.Panel左.Name = "Panel左"
        Me.Panel左.Size = New System.Drawing.Size(494, 537)
        Me.Panel左.TabIndex = 3
        '
        'Panel右
        '
        Me.Panel右.Controls.Add(Me.Label21)
        Me.Panel右.Controls.Add(Me.Label29)
        Me.Panel右.Controls.Add(Me.Label30)
        Me.Panel右.Controls.Add(Me.Pic人体図)
        Me.Panel右.Controls.Add(Me.Label23)
        Me.Panel右.Controls.Add(Me.Label24)
        Me.Panel右.Controls.Add(Me.Label25)
        Me.Panel右.Controls.Add(Me.Label26)
        Me.Panel右.Controls.Add(Me.Label27)
        Me.Panel右.Controls.Add(Me.Label28)
        Me.Panel右.Controls.Add(Me.Label39)
        Me.Panel右.Controls.Add(Me.Label40)
        Me.Panel右.Controls.Add(Me.GroupBox_人体図)
        Me.Panel右.Controls.Add(Me.Label13)
        Me.Panel右.Controls.Add(Me.GroupBox_往療)
        Me.Panel右.Controls.Add(Me.Label12)
        Me.Panel右.Controls.Add(Me.Chk_往療理由1)
        Me.Panel右.Controls.Add(Me.Chk_往療理由2)
        Me.Panel右.Controls.Add(Me.Chk_往療理由3)
        Me.Panel右.Controls.Add(Me.Label32)
        Me.Panel右.Controls.Add(Me.往療理由)
        Me.Panel右.Controls.Add(Me.Label33)
        Me.Panel右.Controls.Add(Me.Label38)
        Me.Panel右.Controls.Add(Me.Label35)
        Me.Panel右.Controls.Add(Me.Label36)
        Me.Panel右.Controls.Add(Me.Label14)
        Me.Panel右.Controls.Add(Me.Label37)
        Me.Panel右.Controls.Add(Me.施術所_行)
        Me.Panel右.Controls.Add(Me.Label34)
        Me.Panel右.Controls.Add(Me.施術所_前患家名)
        Me.Panel右.Controls.Add(Me.施術所_住所)
        Me.Panel右.Controls.Add(Me.施術所_距離)
        Me.Panel右.Controls.Add(Me.施術所_特別地域)
        Me.Panel右.Controls.Add(Me.往療明細_行0)
        Me.Panel右.Controls.Add(Me.往療明細_往療ID0)
        Me.Panel右.Controls.Add(Me.往療明細_前患家名0)
        Me.Panel右.Controls.Add(Me.往療明細_住所0)
        Me.Panel右.Controls.Add(Me.往療明細_距離0)
        Me.Panel右.Controls.Add(Me.往療明細_特別地域0)
        Me.Panel右.Controls.Add(Me.往療明細_行1)
        Me.Panel右.Controls.Add(Me.往療明細_往療ID1)
        Me.Panel右.Controls.Add(Me.往療明細_前患家名1)
        Me.Panel右.Controls.Add(Me.往療明細_住所1)
        Me.Panel右.Controls.Add(Me.往療明細_距離1)
        Me.Panel右.Controls.Add(Me.往療明細_特別地域1)
        Me.Panel右.Controls.Add(Me.往療明細_行2)
        Me.Panel右.Controls.Add(Me.往療明細_往療ID2)
        Me.Panel右.Controls.Add(Me.往療明細_前患家名2)
        Me.Panel右.Controls.Add(Me.往療明細_住所2)
        Me.Panel右.Controls.Add(Me.往療明細_距離2)
        Me.Panel右.Controls.Add(Me.往療明細_特別地域2)
        Me.Panel右.Controls.Add(Me.往療明細_行3)
        Me.Panel右.Controls.Add(Me.往療明細_往療ID3)
        Me.Panel右.Controls.Add(Me.往療明細_前患家名3)
        Me.Panel右.Controls.Add(Me.往療明細_住所3)
        Me.Panel右.Controls.Add(Me.往療明細_距離3)
        Me.Panel右.Controls.Add(Me.往療明細_特別地域3)
        Me.Panel右.Controls.Add(Me.VScrollBar)
        Me.Panel右.Controls.Add(Me.Btn_往療ID検索)
        Me.Panel右.Controls.Add(Me.Btn_行挿入)
        Me.Panel右.Controls.Add(Me.Btn_行削除)
        Me.Panel右.Controls.Add(Me.Label16)
        Me.Panel右.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel右.Enabled = False
        Me.Panel右.Location = New System.Drawing.Point(503, 97)
        Me.Panel右.Name = "Panel右"
        Me.Panel右.Size = New System.Drawing.Size(496, 537)
        Me.Panel右.TabIndex = 4
        '
        '連続発行FLG
        '
        Me.連続発行FLG.Appearance = System.Windows.Forms.Appearance.Button
        Me.連続発行FLG.BackColor = System.Drawing.SystemColors.Control
        Me.連続発行FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.連続発行FLG.Enabled = False
        Me.連続発行FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.連続発行FLG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.連続発行FLG.Location = New System.Drawing.Point(5, 638)
        Me.連続発行FLG.Name = "連続発行FLG"
        Me.連続発行FLG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.連続発行FLG.Size = New System.Drawing.Size(110, 40)
        Me.連続発行FLG.TabIndex = 5
        Me.連続発行FLG.Text = "連続印刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OFF"
        Me.連続発行FLG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.連続発行FLG.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DimGray
        Me.Label22.Location = New System.Drawing.Point(125, 642)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.TabIndex = 905
        Me.Label22.Text = "F11：削除　F12：保存"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(125, 660)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.TabIndex = 906
        Me.Label11.Text = "Shift+F6～F10：シート切替"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.DimGray
        Me.Label31.Location = New System.Drawing.Point(400, 642)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.TabIndex = 907
        Me.Label31.Text = "Esc：患者名／処理区分へ"
        '
        'Btn_削除
        '
        Me.Btn_削除.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_削除.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_削除.Enabled = False
        Me.Btn_削除.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_削除.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_削除.Location = New System.Drawing.Point(700, 638)
        Me.Btn_削除.Name = "Btn_削除"
        Me.Btn_削除.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_削除.Size = New System.Drawing.Size(95, 40)
        Me.Btn_削除.TabIndex = 6
        Me.Btn_削除.Text = "削　除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F11"
        Me.Btn_削除.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Btn_削除.UseVisualStyleBackColor = False
        '
        'Btn_保存
        '
        Me.Btn_保存.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_保存.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_保存.Enabled = False
        Me.Btn_保存.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_保存.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_保存.Location = New System.Drawing.Point(800, 638)
        Me.Btn_保存.Name = "Btn_保存"
        Me.Btn_保存.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_保存.Size = New System.Drawing.Size(95, 40)
        Me.Btn_保存.TabIndex = 7
        Me.Btn_保存.Text = "保　存" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F12"
        Me.Btn_保存.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Btn_保存.UseVisualStyleBackColor = False
        '
        'Btn_ESC
        '
        Me.Btn_ESC.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_ESC.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ESC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_ESC.Location = New System.Drawing.Point(900, 638)
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_ESC.Size = New System.Drawing.Size(98, 40)
        Me.Btn_ESC.TabIndex = 8
        Me.Btn_ESC.Text = "終　了"
        Me.Btn_ESC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Btn_ESC.UseVisualStyleBackColor = False
        '
        'Btn_患者
        '
        Me.Btn_患者.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_患者.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_患者.Enabled = False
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
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(0, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(490, 20)
        Me.Label18.TabIndex = 908
        Me.Label18.Text = "患者情報"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label_1
        '
        Me._Label_1.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_1.ForeColor = System.Drawing.Color.White
        Me._Label_1.Location = New System.Drawing.Point(2, 24)
        Me._Label_1.Name = "_Label_1"
        Me._Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_1.Size = New System.Drawing.Size(90, 27)
        Me._Label_1.TabIndex = 909
        Me._Label_1.Text = "患者名"
        Me._Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '患者名
        '
        Me.患者名.AcceptsReturn = True
        Me.患者名.BackColor = System.Drawing.SystemColors.Window
        Me.患者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.患者名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.患者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.患者名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.患者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.患者名.Location = New System.Drawing.Point(93, 24)
        Me.患者名.MaxLength = 0
        Me.患者名.Name = "患者名"
        Me.患者名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.患者名.Size = New System.Drawing.Size(230, 27)
        Me.患者名.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(330, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(50, 27)
        Me.Label2.TabIndex = 910
        Me.Label2.Text = "性別"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Opt_男性
        '
        Me.Opt_男性.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_男性.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_男性.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_男性.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_男性.Location = New System.Drawing.Point(385, 27)
        Me.Opt_男性.Name = "Opt_男性"
        Me.Opt_男性.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_男性.Size = New System.Drawing.Size(48, 21)
        Me.Opt_男性.TabIndex = 2
        Me.Opt_男性.Text = "男"
        Me.Opt_男性.UseVisualStyleBackColor = False
        '
        'Opt_女性
        '
        Me.Opt_女性.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_女性.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_女性.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_女性.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_女性.Location = New System.Drawing.Point(435, 27)
        Me.Opt_女性.Name = "Opt_女性"
        Me.Opt_女性.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_女性.Size = New System.Drawing.Size(48, 21)
        Me.Opt_女性.TabIndex = 3
        Me.Opt_女性.Text = "女"
        Me.Opt_女性.UseVisualStyleBackColor = False
        '
        '_Label_19
        '
        Me._Label_19.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_19.ForeColor = System.Drawing.Color.White
        Me._Label_19.Location = New System.Drawing.Point(2, 53)
        Me._Label_19.Name = "_Label_19"
        Me._Label_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_19.Size = New System.Drawing.Size(90, 27)
        Me._Label_19.TabIndex = 911
        Me._Label_19.Text = "フリガナ"
        Me._Label_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'カナ
        '
        Me.カナ.AcceptsReturn = True
        Me.カナ.BackColor = System.Drawing.SystemColors.Window
        Me.カナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.カナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.カナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.カナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.カナ.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.カナ.Location = New System.Drawing.Point(93, 53)
        Me.カナ.MaxLength = 0
        Me.カナ.Name = "カナ"
        Me.カナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.カナ.Size = New System.Drawing.Size(230, 27)
        Me.カナ.TabIndex = 1
        '
        '_Label_23
        '
        Me._Label_23.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_23.ForeColor = System.Drawing.Color.White
        Me._Label_23.Location = New System.Drawing.Point(2, 82)
        Me._Label_23.Name = "_Label_23"
        Me._Label_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_23.Size = New System.Drawing.Size(90, 27)
        Me._Label_23.TabIndex = 912
        Me._Label_23.Text = "生年月日"
        Me._Label_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '年号
        '
        Me.年号.BackColor = System.Drawing.SystemColors.Window
        Me.年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.年号.Location = New System.Drawing.Point(93, 82)
        Me.年号.Name = "年号"
        Me.年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.年号.Size = New System.Drawing.Size(67, 27)
        Me.年号.TabIndex = 4
        '
        '年
        '
        Me.年.AcceptsReturn = True
        Me.年.BackColor = System.Drawing.SystemColors.Window
        Me.年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.年.Location = New System.Drawing.Point(161, 82)
        Me.年.MaxLength = 0
        Me.年.Name = "年"
        Me.年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.年.Size = New System.Drawing.Size(36, 27)
        Me.年.TabIndex = 5
        Me.年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label_11
        '
        Me._Label_11.AutoSize = True
        Me._Label_11.BackColor = System.Drawing.Color.Transparent
        Me._Label_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_11.Location = New System.Drawing.Point(198, 87)
        Me._Label_11.Name = "_Label_11"
        Me._Label_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_11.TabIndex = 913
        Me._Label_11.Text = "年"
        '
        '月
        '
        Me.月.AcceptsReturn = True
        Me.月.BackColor = System.Drawing.SystemColors.Window
        Me.月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.月.Location = New System.Drawing.Point(220, 82)
        Me.月.MaxLength = 0
        Me.月.Name = "月"
        Me.月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.月.Size = New System.Drawing.Size(36, 27)
        Me.月.TabIndex = 6
        Me.月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label_12
        '
        Me._Label_12.AutoSize = True
        Me._Label_12.BackColor = System.Drawing.Color.Transparent
        Me._Label_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_12.Location = New System.Drawing.Point(257, 87)
        Me._Label_12.Name = "_Label_12"
        Me._Label_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_12.TabIndex = 914
        Me._Label_12.Text = "月"
        '
        '日
        '
        Me.日.AcceptsReturn = True
        Me.日.BackColor = System.Drawing.SystemColors.Window
        Me.日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.日.Location = New System.Drawing.Point(279, 82)
        Me.日.MaxLength = 0
        Me.日.Name = "日"
        Me.日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.日.Size = New System.Drawing.Size(36, 27)
        Me.日.TabIndex = 7
        Me.日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Label_13
        '
        Me._Label_13.AutoSize = True
        Me._Label_13.BackColor = System.Drawing.Color.Transparent
        Me._Label_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_13.Location = New System.Drawing.Point(316, 87)
        Me._Label_13.Name = "_Label_13"
        Me._Label_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_13.TabIndex = 915
        Me._Label_13.Text = "日"
        '
        '年齢
        '
        Me.年齢.BackColor = System.Drawing.SystemColors.Window
        Me.年齢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.年齢.Cursor = System.Windows.Forms.Cursors.Default
        Me.年齢.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.年齢.ForeColor = System.Drawing.SystemColors.WindowText
        Me.年齢.Location = New System.Drawing.Point(345, 82)
        Me.年齢.Name = "年齢"
        Me.年齢.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.年齢.Size = New System.Drawing.Size(40, 27)
        Me.年齢.TabIndex = 916
        Me.年齢.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label_14
        '
        Me._Label_14.AutoSize = True
        Me._Label_14.BackColor = System.Drawing.Color.Transparent
        Me._Label_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_14.Location = New System.Drawing.Point(387, 87)
        Me._Label_14.Name = "_Label_14"
        Me._Label_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_14.TabIndex = 917
        Me._Label_14.Text = "歳"
        '
        '_Label_15
        '
        Me._Label_15.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_15.ForeColor = System.Drawing.Color.White
        Me._Label_15.Location = New System.Drawing.Point(2, 111)
        Me._Label_15.Name = "_Label_15"
        Me._Label_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_15.Size = New System.Drawing.Size(90, 27)
        Me._Label_15.TabIndex = 918
        Me._Label_15.Text = "続柄"
        Me._Label_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '続柄
        '
        Me.続柄.BackColor = System.Drawing.SystemColors.Window
        Me.続柄.Cursor = System.Windows.Forms.Cursors.Default
        Me.続柄.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.続柄.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.続柄.ForeColor = System.Drawing.SystemColors.WindowText
        Me.続柄.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.続柄.Location = New System.Drawing.Point(93, 111)
        Me.続柄.Name = "続柄"
        Me.続柄.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.続柄.Size = New System.Drawing.Size(130, 27)
        Me.続柄.TabIndex = 8
        '
        'Chk_世帯主でない本人
        '
        Me.Chk_世帯主でない本人.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_世帯主でない本人.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_世帯主でない本人.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_世帯主でない本人.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_世帯主でない本人.Location = New System.Drawing.Point(235, 113)
        Me.Chk_世帯主でない本人.Name = "Chk_世帯主でない本人"
        Me.Chk_世帯主でない本人.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_世帯主でない本人.Size = New System.Drawing.Size(160, 24)
        Me.Chk_世帯主でない本人.TabIndex = 9
        Me.Chk_世帯主でない本人.Text = "世帯主でない本人"
        Me.Chk_世帯主でない本人.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(397, 117)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.TabIndex = 919
        Me.Label7.Text = "（退職者）"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(0, 142)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(490, 20)
        Me.Label19.TabIndex = 920
        Me.Label19.Text = "保険情報"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label_5
        '
        Me._Label_5.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_5.ForeColor = System.Drawing.Color.White
        Me._Label_5.Location = New System.Drawing.Point(2, 164)
        Me._Label_5.Name = "_Label_5"
        Me._Label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_5.Size = New System.Drawing.Size(90, 27)
        Me._Label_5.TabIndex = 921
        Me._Label_5.Text = "保険種別"
        Me._Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '保険種別
        '
        Me.保険種別.BackColor = System.Drawing.SystemColors.Window
        Me.保険種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.保険種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保険種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.保険種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.保険種別.Location = New System.Drawing.Point(93, 164)
        Me.保険種別.Name = "保険種別"
        Me.保険種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.保険種別.Size = New System.Drawing.Size(210, 27)
        Me.保険種別.TabIndex = 10
        '
        'GroupBox_負担割合
        '
        Me.GroupBox_負担割合.Controls.Add(Me.Label5)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_高齢負担1割)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_高齢負担2割)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_高齢負担3割)
        Me.GroupBox_負担割合.Controls.Add(Me.Label6)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_負担3割)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_負担2割)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_負担なし)
        Me.GroupBox_負担割合.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_負担割合.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_負担割合.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox_負担割合.Location = New System.Drawing.Point(2, 193)
        Me.GroupBox_負担割合.Name = "GroupBox_負担割合"
        Me.GroupBox_負担割合.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_負担割合.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_負担割合.Size = New System.Drawing.Size(486, 58)
        Me.GroupBox_負担割合.TabIndex = 11
        Me.GroupBox_負担割合.TabStop = False
        Me.GroupBox_負担割合.Text = "自己負担割合"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.TabIndex = 922
        Me.Label5.Text = "高齢・後期"
        '
        'Opt_高齢負担1割
        '
        Me.Opt_高齢負担1割.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_高齢負担1割.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_高齢負担1割.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_高齢負担1割.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_高齢負担1割.Location = New System.Drawing.Point(100, 14)
        Me.Opt_高齢負担1割.Name = "Opt_高齢負担1割"
        Me.Opt_高齢負担1割.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_高齢負担1割.Size = New System.Drawing.Size(80, 20)
        Me.Opt_高齢負担1割.TabIndex = 0
        Me.Opt_高齢負担1割.Text = "１割"
        Me.Opt_高齢負担1割.UseVisualStyleBackColor = False
        '
        'Opt_高齢負担2割
        '
        Me.Opt_高齢負担2割.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_高齢負担2割.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_高齢負担2割.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_高齢負担2割.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_高齢負担2割.Location = New System.Drawing.Point(185, 14)
        Me.Opt_高齢負担2割.Name = "Opt_高齢負担2割"
        Me.Opt_高齢負担2割.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_高齢負担2割.Size = New System.Drawing.Size(80, 20)
        Me.Opt_高齢負担2割.TabIndex = 1
        Me.Opt_高齢負担2割.Text = "２割"
        Me.Opt_高齢負担2割.UseVisualStyleBackColor = False
        '
        'Opt_高齢負担3割
        '
        Me.Opt_高齢負担3割.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_高齢負担3割.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_高齢負担3割.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_高齢負担3割.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_高齢負担3割.Location = New System.Drawing.Point(270, 14)
        Me.Opt_高齢負担3割.Name = "Opt_高齢負担3割"
        Me.Opt_高齢負担3割.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_高齢負担3割.Size = New System.Drawing.Size(80, 20)
        Me.Opt_高齢負担3割.TabIndex = 2
        Me.Opt_高齢負担3割.Text = "３割"
        Me.Opt_高齢負担3割.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.TabIndex = 923
        Me.Label6.Text = "一般"
        '
        'Opt_負担3割
        '
        Me.Opt_負担3割.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_負担3割.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_負担3割.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_負担3割.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_負担3割.Location = New System.Drawing.Point(100, 34)
        Me.Opt_負担3割.Name = "Opt_負担3割"
        Me.Opt_負担3割.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_負担3割.Size = New System.Drawing.Size(80, 20)
        Me.Opt_負担3割.TabIndex = 3
        Me.Opt_負担3割.Text = "３割"
        Me.Opt_負担3割.UseVisualStyleBackColor = False
        '
        'Opt_負担2割
        '
        Me.Opt_負担2割.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_負担2割.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_負担2割.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_負担2割.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_負担2割.Location = New System.Drawing.Point(185, 34)
        Me.Opt_負担2割.Name = "Opt_負担2割"
        Me.Opt_負担2割.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_負担2割.Size = New System.Drawing.Size(80, 20)
        Me.Opt_負担2割.TabIndex = 4
        Me.Opt_負担2割.Text = "２割"
        Me.Opt_負担2割.UseVisualStyleBackColor = False
        '
        'Opt_負担なし
        '
        Me.Opt_負担なし.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_負担なし.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_負担なし.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_負担なし.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_負担なし.Location = New System.Drawing.Point(270, 34)
        Me.Opt_負担なし.Name = "Opt_負担なし"
        Me.Opt_負担なし.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_負担なし.Size = New System.Drawing.Size(80, 20)
        Me.Opt_負担なし.TabIndex = 5
        Me.Opt_負担なし.Text = "なし"
        Me.Opt_負担なし.UseVisualStyleBackColor = False
        '
        '_Label_24
        '
        Me._Label_24.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_24.ForeColor = System.Drawing.Color.White
        Me._Label_24.Location = New System.Drawing.Point(2, 255)
        Me._Label_24.Name = "_Label_24"
        Me._Label_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_24.Size = New System.Drawing.Size(90, 27)
        Me._Label_24.TabIndex = 924
        Me._Label_24.Text = "公費負担"
        Me._Label_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'まる福
        '
        Me.まる福.BackColor = System.Drawing.SystemColors.Window
        Me.まる福.Cursor = System.Windows.Forms.Cursors.Default
        Me.まる福.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.まる福.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.まる福.ForeColor = System.Drawing.SystemColors.WindowText
        Me.まる福.Location = New System.Drawing.Point(93, 255)
        Me.まる福.Name = "まる福"
        Me.まる福.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.まる福.Size = New System.Drawing.Size(210, 27)
        Me.まる福.TabIndex = 12
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(308, 260)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.TabIndex = 925
        Me.Label8.Text = "（福祉医療）"
        '
        'GroupBox_まる福自己負担
        '
        Me.GroupBox_まる福自己負担.Controls.Add(Me.Opt_自己負担なし)
        Me.GroupBox_まる福自己負担.Controls.Add(Me.Opt_自己負担1割)
        Me.GroupBox_まる福自己負担.Controls.Add(Me.Opt_自己負担額)
        Me.GroupBox_まる福自己負担.Controls.Add(Me.自己負担額)
        Me.GroupBox_まる福自己負担.Controls.Add(Me._Label_44)
        Me.GroupBox_まる福自己負担.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_まる福自己負担.Enabled = False
        Me.GroupBox_まる福自己負担.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_まる福自己負担.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox_まる福自己負担.Location = New System.Drawing.Point(2, 284)
        Me.GroupBox_まる福自己負担.Name = "GroupBox_まる福自己負担"
        Me.GroupBox_まる福自己負担.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_まる福自己負担.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_まる福自己負担.Size = New System.Drawing.Size(486, 42)
        Me.GroupBox_まる福自己負担.TabIndex = 13
        Me.GroupBox_まる福自己負担.TabStop = False
        Me.GroupBox_まる福自己負担.Text = "公費負担医療／自己負担"
        '
        'Opt_自己負担なし
        '
        Me.Opt_自己負担なし.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_自己負担なし.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_自己負担なし.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_自己負担なし.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_自己負担なし.Location = New System.Drawing.Point(10, 16)
        Me.Opt_自己負担なし.Name = "Opt_自己負担なし"
        Me.Opt_自己負担なし.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_自己負担なし.Size = New System.Drawing.Size(70, 20)
        Me.Opt_自己負担なし.TabIndex = 0
        Me.Opt_自己負担なし.Text = "なし"
        Me.Opt_自己負担なし.UseVisualStyleBackColor = False
        '
        'Opt_自己負担1割
        '
        Me.Opt_自己負担1割.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_自己負担1割.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_自己負担1割.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_自己負担1割.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_自己負担1割.Location = New System.Drawing.Point(85, 16)
        Me.Opt_自己負担1割.Name = "Opt_自己負担1割"
        Me.Opt_自己負担1割.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_自己負担1割.Size = New System.Drawing.Size(70, 20)
        Me.Opt_自己負担1割.TabIndex = 1
        Me.Opt_自己負担1割.Text = "１割"
        Me.Opt_自己負担1割.UseVisualStyleBackColor = False
        '
        'Opt_自己負担額
        '
        Me.Opt_自己負担額.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_自己負担額.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_自己負担額.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_自己負担額.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_自己負担額.Location = New System.Drawing.Point(160, 16)
        Me.Opt_自己負担額.Name = "Opt_自己負担額"
        Me.Opt_自己負担額.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_自己負担額.Size = New System.Drawing.Size(70, 20)
        Me.Opt_自己負担額.TabIndex = 2
        Me.Opt_自己負担額.Text = "定額"
        Me.Opt_自己負担額.UseVisualStyleBackColor = False
        '
        '自己負担額
        '
        Me.自己負担額.AcceptsReturn = True
        Me.自己負担額.BackColor = System.Drawing.SystemColors.Window
        Me.自己負担額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.自己負担額.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.自己負担額.Enabled = False
        Me.自己負担額.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.自己負担額.ForeColor = System.Drawing.SystemColors.WindowText
        Me.自己負担額.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.自己負担額.Location = New System.Drawing.Point(235, 13)
        Me.自己負担額.MaxLength = 0
        Me.自己負担額.Name = "自己負担額"
        Me.自己負担額.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.自己負担額.Size = New System.Drawing.Size(80, 24)
        Me.自己負担額.TabIndex = 3
        Me.自己負担額.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label_44
        '
        Me._Label_44.AutoSize = True
        Me._Label_44.BackColor = System.Drawing.Color.Transparent
        Me._Label_44.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_44.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_44.Location = New System.Drawing.Point(318, 17)
        Me._Label_44.Name = "_Label_44"
        Me._Label_44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_44.TabIndex = 926
        Me._Label_44.Text = "円"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(0, 328)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(490, 20)
        Me.Label20.TabIndex = 927
        Me.Label20.Text = "診察依頼内容"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_保険施術別
        '
        Me.GroupBox_保険施術別.Controls.Add(Me.Opt_鍼灸)
        Me.GroupBox_保険施術別.Controls.Add(Me.Opt_マッサージ)
        Me.GroupBox_保険施術別.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_保険施術別.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_保険施術別.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox_保険施術別.Location = New System.Drawing.Point(2, 350)
        Me.GroupBox_保険施術別.Name = "GroupBox_保険施術別"
        Me.GroupBox_保険施術別.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_保険施術別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_保険施術別.Size = New System.Drawing.Size(230, 40)
        Me.GroupBox_保険施術別.TabIndex = 14
        Me.GroupBox_保険施術別.TabStop = False
        Me.GroupBox_保険施術別.Text = "施術別"
        '
        'Opt_鍼灸
        '
        Me.Opt_鍼灸.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_鍼灸.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_鍼灸.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_鍼灸.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_鍼灸.Location = New System.Drawing.Point(10, 15)
        Me.Opt_鍼灸.Name = "Opt_鍼灸"
        Me.Opt_鍼灸.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_鍼灸.Size = New System.Drawing.Size(80, 20)
        Me.Opt_鍼灸.TabIndex = 0
        Me.Opt_鍼灸.Text = "鍼灸"
        Me.Opt_鍼灸.UseVisualStyleBackColor = False
        '
        'Opt_マッサージ
        '
        Me.Opt_マッサージ.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_マッサージ.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_マッサージ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_マッサージ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_マッサージ.Location = New System.Drawing.Point(95, 15)
        Me.Opt_マッサージ.Name = "Opt_マッサージ"
        Me.Opt_マッサージ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_マッサージ.Size = New System.Drawing.Size(120, 20)
        Me.Opt_マッサージ.TabIndex = 1
        Me.Opt_マッサージ.Text = "マッサージ"
        Me.Opt_マッサージ.UseVisualStyleBackColor = False
        '
        '_Label_30
        '
        Me._Label_30.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_30.ForeColor = System.Drawing.Color.White
        Me._Label_30.Location = New System.Drawing.Point(2, 394)
        Me._Label_30.Name = "_Label_30"
        Me._Label_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_30.Size = New System.Drawing.Size(110, 27)
        Me._Label_30.TabIndex = 928
        Me._Label_30.Text = "鍼灸施術内容"
        Me._Label_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '鍼灸施術内容
        '
        Me.鍼灸施術内容.BackColor = System.Drawing.SystemColors.Window
        Me.鍼灸施術内容.Cursor = System.Windows.Forms.Cursors.Default
        Me.鍼灸施術内容.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.鍼灸施術内容.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.鍼灸施術内容.ForeColor = System.Drawing.SystemColors.WindowText
        Me.鍼灸施術内容.Location = New System.Drawing.Point(113, 394)
        Me.鍼灸施術内容.Name = "鍼灸施術内容"
        Me.鍼灸施術内容.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.鍼灸施術内容.Size = New System.Drawing.Size(230, 27)
        Me.鍼灸施術内容.TabIndex = 15
        '
        'GroupBox_電療
        '
        Me.GroupBox_電療.Controls.Add(Me.Chk_電気針)
        Me.GroupBox_電療.Controls.Add(Me.Chk_電気温灸器)
        Me.GroupBox_電療.Controls.Add(Me.Chk_電気光線器具)
        Me.GroupBox_電療.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_電療.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_電療.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox_電療.Location = New System.Drawing.Point(2, 423)
        Me.GroupBox_電療.Name = "GroupBox_電療"
        Me.GroupBox_電療.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_電療.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_電療.Size = New System.Drawing.Size(486, 40)
        Me.GroupBox_電療.TabIndex = 16
        Me.GroupBox_電療.TabStop = False
        Me.GroupBox_電療.Text = "電療"
        '
        'Chk_電気針
        '
        Me.Chk_電気針.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_電気針.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_電気針.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_電気針.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_電気針.Location = New System.Drawing.Point(10, 15)
        Me.Chk_電気針.Name = "Chk_電気針"
        Me.Chk_電気針.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_電気針.Size = New System.Drawing.Size(100, 20)
        Me.Chk_電気針.TabIndex = 0
        Me.Chk_電気針.Text = "電気針"
        Me.Chk_電気針.UseVisualStyleBackColor = False
        '
        'Chk_電気温灸器
        '
        Me.Chk_電気温灸器.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_電気温灸器.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_電気温灸器.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_電気温灸器.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_電気温灸器.Location = New System.Drawing.Point(120, 15)
        Me.Chk_電気温灸器.Name = "Chk_電気温灸器"
        Me.Chk_電気温灸器.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_電気温灸器.Size = New System.Drawing.Size(120, 20)
        Me.Chk_電気温灸器.TabIndex = 1
        Me.Chk_電気温灸器.Text = "電気温灸器"
        Me.Chk_電気温灸器.UseVisualStyleBackColor = False
        '
        'Chk_電気光線器具
        '
        Me.Chk_電気光線器具.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_電気光線器具.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_電気光線器具.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_電気光線器具.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_電気光線器具.Location = New System.Drawing.Point(250, 15)
        Me.Chk_電気光線器具.Name = "Chk_電気光線器具"
        Me.Chk_電気光線器具.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_電気光線器具.Size = New System.Drawing.Size(140, 20)
        Me.Chk_電気光線器具.TabIndex = 2
        Me.Chk_電気光線器具.Text = "電気光線器具"
        Me.Chk_電気光線器具.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(2, 467)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(130, 27)
        Me.Label3.TabIndex = 929
        Me.Label3.Text = "マッサージ部位数"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'マッサージ部位数
        '
        Me.マッサージ部位数.BackColor = System.Drawing.SystemColors.Window
        Me.マッサージ部位数.Cursor = System.Windows.Forms.Cursors.Default
        Me.マッサージ部位数.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.マッサージ部位数.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.マッサージ部位数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.マッサージ部位数.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5"})
        Me.マッサージ部位数.Location = New System.Drawing.Point(133, 467)
        Me.マッサージ部位数.Name = "マッサージ部位数"
        Me.マッサージ部位数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.マッサージ部位数.Size = New System.Drawing.Size(45, 27)
        Me.マッサージ部位数.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(185, 467)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(60, 27)
        Me.Label4.TabIndex = 930
        Me.Label4.Text = "部位２"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'マッサージ部位数2
        '
        Me.マッサージ部位数2.BackColor = System.Drawing.SystemColors.Window
        Me.マッサージ部位数2.Cursor = System.Windows.Forms.Cursors.Default
        Me.マッサージ部位数2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.マッサージ部位数2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.マッサージ部位数2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.マッサージ部位数2.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5"})
        Me.マッサージ部位数2.Location = New System.Drawing.Point(246, 467)
        Me.マッサージ部位数2.Name = "マッサージ部位数2"
        Me.マッサージ部位数2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.マッサージ部位数2.Size = New System.Drawing.Size(45, 27)
        Me.マッサージ部位数2.TabIndex = 18
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.SteelBlue
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(298, 467)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(70, 27)
        Me.Label17.TabIndex = 931
        Me.Label17.Text = "温罨法等"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '温罨法等
        '
        Me.温罨法等.BackColor = System.Drawing.SystemColors.Window
        Me.温罨法等.Cursor = System.Windows.Forms.Cursors.Default
        Me.温罨法等.DropDownWidth = 220
        Me.温罨法等.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.温罨法等.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.温罨法等.ForeColor = System.Drawing.SystemColors.WindowText
        Me.温罨法等.Items.AddRange(New Object() {"", "温罨法", "温罨法・電気光線器具"})
        Me.温罨法等.Location = New System.Drawing.Point(369, 467)
        Me.温罨法等.Name = "温罨法等"
        Me.温罨法等.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.温罨法等.Size = New System.Drawing.Size(118, 27)
        Me.温罨法等.TabIndex = 19
        '
        'GroupBox_変形
        '
        Me.GroupBox_変形.Controls.Add(Me.Chk_右上肢)
        Me.GroupBox_変形.Controls.Add(Me.Chk_左上肢)
        Me.GroupBox_変形.Controls.Add(Me.Chk_右下肢)
        Me.GroupBox_変形.Controls.Add(Me.Chk_左下肢)
        Me.GroupBox_変形.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_変形.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_変形.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox_変形.Location = New System.Drawing.Point(2, 497)
        Me.GroupBox_変形.Name = "GroupBox_変形"
        Me.GroupBox_変形.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_変形.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_変形.Size = New System.Drawing.Size(486, 37)
        Me.GroupBox_変形.TabIndex = 20
        Me.GroupBox_変形.TabStop = False
        Me.GroupBox_変形.Text = "変形徒手矯正術"
        '
        'Chk_右上肢
        '
        Me.Chk_右上肢.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_右上肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_右上肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_右上肢.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_右上肢.Location = New System.Drawing.Point(10, 14)
        Me.Chk_右上肢.Name = "Chk_右上肢"
        Me.Chk_右上肢.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_右上肢.Size = New System.Drawing.Size(85, 20)
        Me.Chk_右上肢.TabIndex = 0
        Me.Chk_右上肢.Text = "右上肢"
        Me.Chk_右上肢.UseVisualStyleBackColor = False
        '
        'Chk_左上肢
        '
        Me.Chk_左上肢.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_左上肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_左上肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_左上肢.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_左上肢.Location = New System.Drawing.Point(100, 14)
        Me.Chk_左上肢.Name = "Chk_左上肢"
        Me.Chk_左上肢.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_左上肢.Size = New System.Drawing.Size(85, 20)
        Me.Chk_左上肢.TabIndex = 1
        Me.Chk_左上肢.Text = "左上肢"
        Me.Chk_左上肢.UseVisualStyleBackColor = False
        '
        'Chk_右下肢
        '
        Me.Chk_右下肢.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_右下肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_右下肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_右下肢.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_右下肢.Location = New System.Drawing.Point(190, 14)
        Me.Chk_右下肢.Name = "Chk_右下肢"
        Me.Chk_右下肢.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_右下肢.Size = New System.Drawing.Size(85, 20)
        Me.Chk_右下肢.TabIndex = 2
        Me.Chk_右下肢.Text = "右下肢"
        Me.Chk_右下肢.UseVisualStyleBackColor = False
        '
        'Chk_左下肢
        '
        Me.Chk_左下肢.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_左下肢.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_左下肢.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_左下肢.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_左下肢.Location = New System.Drawing.Point(280, 14)
        Me.Chk_左下肢.Name = "Chk_左下肢"
        Me.Chk_左下肢.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_左下肢.Size = New System.Drawing.Size(85, 20)
        Me.Chk_左下肢.TabIndex = 3
        Me.Chk_左下肢.Text = "左下肢"
        Me.Chk_左下肢.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(494, 20)
        Me.Label21.TabIndex = 932
        Me.Label21.Text = "人体図（施術部位）"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.DimGray
        Me.Label29.Location = New System.Drawing.Point(4, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(105, 18)
        Me.Label29.TabIndex = 933
        Me.Label29.Text = "前"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.DimGray
        Me.Label30.Location = New System.Drawing.Point(113, 22)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(107, 18)
        Me.Label30.TabIndex = 934
        Me.Label30.Text = "後"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pic人体図
        '
        Me.Pic人体図.BackColor = System.Drawing.Color.White
        Me.Pic人体図.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic人体図.Controls.Add(Me.ShapeContainer1)
        Me.Pic人体図.Location = New System.Drawing.Point(4, 40)
        Me.Pic人体図.Name = "Pic人体図"
        Me.Pic人体図.Size = New System.Drawing.Size(216, 180)
        Me.Pic人体図.TabIndex = 899
        Me.Pic人体図.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Navy
        Me.Label23.Location = New System.Drawing.Point(4, 222)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.TabIndex = 935
        Me.Label23.Text = "■"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(20, 222)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.TabIndex = 936
        Me.Label24.Text = "部位１"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Orange
        Me.Label25.Location = New System.Drawing.Point(74, 222)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.TabIndex = 937
        Me.Label25.Text = "■"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(90, 222)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.TabIndex = 938
        Me.Label26.Text = "部位２"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Green
        Me.Label27.Location = New System.Drawing.Point(144, 222)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.TabIndex = 939
        Me.Label27.Text = "■"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(160, 222)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.TabIndex = 940
        Me.Label28.Text = "両方"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DimGray
        Me.Label39.Location = New System.Drawing.Point(224, 22)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(134, 18)
        Me.Label39.TabIndex = 941
        Me.Label39.Text = "左：部位１"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DimGray
        Me.Label40.Location = New System.Drawing.Point(358, 22)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(134, 18)
        Me.Label40.TabIndex = 942
        Me.Label40.Text = "右：部位２"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_人体図
        '
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前右腕)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前右腕2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前左腕)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前左腕2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前体幹)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前体幹2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前右足)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前右足2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前左足)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前左足2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後首)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後首2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右肩)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右肩2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左肩)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左肩2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右腕)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右腕2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左腕)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左腕2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後体幹)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後体幹2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後腰)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後腰2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右足)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右足2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左足)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左足2)
        Me.GroupBox_人体図.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_人体図.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_人体図.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox_人体図.Location = New System.Drawing.Point(224, 40)
        Me.GroupBox_人体図.Name = "GroupBox_人体図"
        Me.GroupBox_人体図.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_人体図.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_人体図.Size = New System.Drawing.Size(268, 200)
        Me.GroupBox_人体図.TabIndex = 0
        Me.GroupBox_人体図.TabStop = False
        Me.GroupBox_人体図.Text = ""
        '
        'Chk_前右腕
        '
        Me.Chk_前右腕.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前右腕.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前右腕.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前右腕.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前右腕.Location = New System.Drawing.Point(8, 18)
        Me.Chk_前右腕.Name = "Chk_前右腕"
        Me.Chk_前右腕.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前右腕.Size = New System.Drawing.Size(78, 20)
        Me.Chk_前右腕.TabIndex = 0
        Me.Chk_前右腕.Text = "前右腕"
        Me.Chk_前右腕.UseVisualStyleBackColor = False
        '
        'Chk_前右腕2
        '
        Me.Chk_前右腕2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前右腕2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前右腕2.Enabled = False
        Me.Chk_前右腕2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前右腕2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前右腕2.Location = New System.Drawing.Point(88, 18)
        Me.Chk_前右腕2.Name = "Chk_前右腕2"
        Me.Chk_前右腕2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前右腕2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_前右腕2.TabIndex = 1
        Me.Chk_前右腕2.Text = "２"
        Me.Chk_前右腕2.UseVisualStyleBackColor = False
        '
        'Chk_前左腕
        '
        Me.Chk_前左腕.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前左腕.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前左腕.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前左腕.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前左腕.Location = New System.Drawing.Point(8, 43)
        Me.Chk_前左腕.Name = "Chk_前左腕"
        Me.Chk_前左腕.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前左腕.Size = New System.Drawing.Size(78, 20)
        Me.Chk_前左腕.TabIndex = 2
        Me.Chk_前左腕.Text = "前左腕"
        Me.Chk_前左腕.UseVisualStyleBackColor = False
        '
        'Chk_前左腕2
        '
        Me.Chk_前左腕2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前左腕2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前左腕2.Enabled = False
        Me.Chk_前左腕2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前左腕2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前左腕2.Location = New System.Drawing.Point(88, 43)
        Me.Chk_前左腕2.Name = "Chk_前左腕2"
        Me.Chk_前左腕2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前左腕2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_前左腕2.TabIndex = 3
        Me.Chk_前左腕2.Text = "２"
        Me.Chk_前左腕2.UseVisualStyleBackColor = False
        '
        'Chk_前体幹
        '
        Me.Chk_前体幹.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前体幹.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前体幹.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前体幹.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前体幹.Location = New System.Drawing.Point(8, 68)
        Me.Chk_前体幹.Name = "Chk_前体幹"
        Me.Chk_前体幹.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前体幹.Size = New System.Drawing.Size(78, 20)
        Me.Chk_前体幹.TabIndex = 4
        Me.Chk_前体幹.Text = "前体幹"
        Me.Chk_前体幹.UseVisualStyleBackColor = False
        '
        'Chk_前体幹2
        '
        Me.Chk_前体幹2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前体幹2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前体幹2.Enabled = False
        Me.Chk_前体幹2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前体幹2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前体幹2.Location = New System.Drawing.Point(88, 68)
        Me.Chk_前体幹2.Name = "Chk_前体幹2"
        Me.Chk_前体幹2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前体幹2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_前体幹2.TabIndex = 5
        Me.Chk_前体幹2.Text = "２"
        Me.Chk_前体幹2.UseVisualStyleBackColor = False
        '
        'Chk_前右足
        '
        Me.Chk_前右足.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前右足.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前右足.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前右足.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前右足.Location = New System.Drawing.Point(8, 93)
        Me.Chk_前右足.Name = "Chk_前右足"
        Me.Chk_前右足.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前右足.Size = New System.Drawing.Size(78, 20)
        Me.Chk_前右足.TabIndex = 6
        Me.Chk_前右足.Text = "前右足"
        Me.Chk_前右足.UseVisualStyleBackColor = False
        '
        'Chk_前右足2
        '
        Me.Chk_前右足2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前右足2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前右足2.Enabled = False
        Me.Chk_前右足2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前右足2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前右足2.Location = New System.Drawing.Point(88, 93)
        Me.Chk_前右足2.Name = "Chk_前右足2"
        Me.Chk_前右足2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前右足2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_前右足2.TabIndex = 7
        Me.Chk_前右足2.Text = "２"
        Me.Chk_前右足2.UseVisualStyleBackColor = False
        '
        'Chk_前左足
        '
        Me.Chk_前左足.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前左足.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前左足.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前左足.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前左足.Location = New System.Drawing.Point(8, 118)
        Me.Chk_前左足.Name = "Chk_前左足"
        Me.Chk_前左足.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前左足.Size = New System.Drawing.Size(78, 20)
        Me.Chk_前左足.TabIndex = 8
        Me.Chk_前左足.Text = "前左足"
        Me.Chk_前左足.UseVisualStyleBackColor = False
        '
        'Chk_前左足2
        '
        Me.Chk_前左足2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_前左足2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_前左足2.Enabled = False
        Me.Chk_前左足2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_前左足2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_前左足2.Location = New System.Drawing.Point(88, 118)
        Me.Chk_前左足2.Name = "Chk_前左足2"
        Me.Chk_前左足2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_前左足2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_前左足2.TabIndex = 9
        Me.Chk_前左足2.Text = "２"
        Me.Chk_前左足2.UseVisualStyleBackColor = False
        '
        'Chk_後首
        '
        Me.Chk_後首.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後首.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後首.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後首.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後首.Location = New System.Drawing.Point(8, 143)
        Me.Chk_後首.Name = "Chk_後首"
        Me.Chk_後首.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後首.Size = New System.Drawing.Size(78, 20)
        Me.Chk_後首.TabIndex = 10
        Me.Chk_後首.Text = "後首"
        Me.Chk_後首.UseVisualStyleBackColor = False
        '
        'Chk_後首2
        '
        Me.Chk_後首2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後首2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後首2.Enabled = False
        Me.Chk_後首2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後首2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後首2.Location = New System.Drawing.Point(88, 143)
        Me.Chk_後首2.Name = "Chk_後首2"
        Me.Chk_後首2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後首2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_後首2.TabIndex = 11
        Me.Chk_後首2.Text = "２"
        Me.Chk_後首2.UseVisualStyleBackColor = False
        '
        'Chk_後右肩
        '
        Me.Chk_後右肩.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後右肩.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後右肩.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後右肩.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後右肩.Location = New System.Drawing.Point(8, 168)
        Me.Chk_後右肩.Name = "Chk_後右肩"
        Me.Chk_後右肩.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後右肩.Size = New System.Drawing.Size(78, 20)
        Me.Chk_後右肩.TabIndex = 12
        Me.Chk_後右肩.Text = "後右肩"
        Me.Chk_後右肩.UseVisualStyleBackColor = False
        '
        'Chk_後右肩2
        '
        Me.Chk_後右肩2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後右肩2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後右肩2.Enabled = False
        Me.Chk_後右肩2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後右肩2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後右肩2.Location = New System.Drawing.Point(88, 168)
        Me.Chk_後右肩2.Name = "Chk_後右肩2"
        Me.Chk_後右肩2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後右肩2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_後右肩2.TabIndex = 13
        Me.Chk_後右肩2.Text = "２"
        Me.Chk_後右肩2.UseVisualStyleBackColor = False
        '
        'Chk_後左肩
        '
        Me.Chk_後左肩.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後左肩.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後左肩.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後左肩.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後左肩.Location = New System.Drawing.Point(140, 18)
        Me.Chk_後左肩.Name = "Chk_後左肩"
        Me.Chk_後左肩.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後左肩.Size = New System.Drawing.Size(78, 20)
        Me.Chk_後左肩.TabIndex = 14
        Me.Chk_後左肩.Text = "後左肩"
        Me.Chk_後左肩.UseVisualStyleBackColor = False
        '
        'Chk_後左肩2
        '
        Me.Chk_後左肩2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後左肩2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後左肩2.Enabled = False
        Me.Chk_後左肩2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後左肩2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後左肩2.Location = New System.Drawing.Point(220, 18)
        Me.Chk_後左肩2.Name = "Chk_後左肩2"
        Me.Chk_後左肩2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後左肩2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_後左肩2.TabIndex = 15
        Me.Chk_後左肩2.Text = "２"
        Me.Chk_後左肩2.UseVisualStyleBackColor = False
        '
        'Chk_後右腕
        '
        Me.Chk_後右腕.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後右腕.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後右腕.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後右腕.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後右腕.Location = New System.Drawing.Point(140, 43)
        Me.Chk_後右腕.Name = "Chk_後右腕"
        Me.Chk_後右腕.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後右腕.Size = New System.Drawing.Size(78, 20)
        Me.Chk_後右腕.TabIndex = 16
        Me.Chk_後右腕.Text = "後右腕"
        Me.Chk_後右腕.UseVisualStyleBackColor = False
        '
        'Chk_後右腕2
        '
        Me.Chk_後右腕2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後右腕2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後右腕2.Enabled = False
        Me.Chk_後右腕2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後右腕2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後右腕2.Location = New System.Drawing.Point(220, 43)
        Me.Chk_後右腕2.Name = "Chk_後右腕2"
        Me.Chk_後右腕2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後右腕2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_後右腕2.TabIndex = 17
        Me.Chk_後右腕2.Text = "２"
        Me.Chk_後右腕2.UseVisualStyleBackColor = False
        '
        'Chk_後左腕
        '
        Me.Chk_後左腕.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後左腕.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後左腕.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後左腕.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後左腕.Location = New System.Drawing.Point(140, 68)
        Me.Chk_後左腕.Name = "Chk_後左腕"
        Me.Chk_後左腕.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後左腕.Size = New System.Drawing.Size(78, 20)
        Me.Chk_後左腕.TabIndex = 18
        Me.Chk_後左腕.Text = "後左腕"
        Me.Chk_後左腕.UseVisualStyleBackColor = False
        '
        'Chk_後左腕2
        '
        Me.Chk_後左腕2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後左腕2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後左腕2.Enabled = False
        Me.Chk_後左腕2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後左腕2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後左腕2.Location = New System.Drawing.Point(220, 68)
        Me.Chk_後左腕2.Name = "Chk_後左腕2"
        Me.Chk_後左腕2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後左腕2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_後左腕2.TabIndex = 19
        Me.Chk_後左腕2.Text = "２"
        Me.Chk_後左腕2.UseVisualStyleBackColor = False
        '
        'Chk_後体幹
        '
        Me.Chk_後体幹.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後体幹.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後体幹.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後体幹.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後体幹.Location = New System.Drawing.Point(140, 93)
        Me.Chk_後体幹.Name = "Chk_後体幹"
        Me.Chk_後体幹.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後体幹.Size = New System.Drawing.Size(78, 20)
        Me.Chk_後体幹.TabIndex = 20
        Me.Chk_後体幹.Text = "後体幹"
        Me.Chk_後体幹.UseVisualStyleBackColor = False
        '
        'Chk_後体幹2
        '
        Me.Chk_後体幹2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後体幹2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後体幹2.Enabled = False
        Me.Chk_後体幹2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後体幹2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後体幹2.Location = New System.Drawing.Point(220, 93)
        Me.Chk_後体幹2.Name = "Chk_後体幹2"
        Me.Chk_後体幹2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後体幹2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_後体幹2.TabIndex = 21
        Me.Chk_後体幹2.Text = "２"
        Me.Chk_後体幹2.UseVisualStyleBackColor = False
        '
        'Chk_後腰
        '
        Me.Chk_後腰.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後腰.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後腰.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後腰.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後腰.Location = New System.Drawing.Point(140, 118)
        Me.Chk_後腰.Name = "Chk_後腰"
        Me.Chk_後腰.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後腰.Size = New System.Drawing.Size(78, 20)
        Me.Chk_後腰.TabIndex = 22
        Me.Chk_後腰.Text = "後腰"
        Me.Chk_後腰.UseVisualStyleBackColor = False
        '
        'Chk_後腰2
        '
        Me.Chk_後腰2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後腰2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後腰2.Enabled = False
        Me.Chk_後腰2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後腰2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後腰2.Location = New System.Drawing.Point(220, 118)
        Me.Chk_後腰2.Name = "Chk_後腰2"
        Me.Chk_後腰2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後腰2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_後腰2.TabIndex = 23
        Me.Chk_後腰2.Text = "２"
        Me.Chk_後腰2.UseVisualStyleBackColor = False
        '
        'Chk_後右足
        '
        Me.Chk_後右足.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後右足.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後右足.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後右足.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後右足.Location = New System.Drawing.Point(140, 143)
        Me.Chk_後右足.Name = "Chk_後右足"
        Me.Chk_後右足.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後右足.Size = New System.Drawing.Size(78, 20)
        Me.Chk_後右足.TabIndex = 24
        Me.Chk_後右足.Text = "後右足"
        Me.Chk_後右足.UseVisualStyleBackColor = False
        '
        'Chk_後右足2
        '
        Me.Chk_後右足2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後右足2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後右足2.Enabled = False
        Me.Chk_後右足2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後右足2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後右足2.Location = New System.Drawing.Point(220, 143)
        Me.Chk_後右足2.Name = "Chk_後右足2"
        Me.Chk_後右足2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後右足2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_後右足2.TabIndex = 25
        Me.Chk_後右足2.Text = "２"
        Me.Chk_後右足2.UseVisualStyleBackColor = False
        '
        'Chk_後左足
        '
        Me.Chk_後左足.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後左足.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後左足.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後左足.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後左足.Location = New System.Drawing.Point(140, 168)
        Me.Chk_後左足.Name = "Chk_後左足"
        Me.Chk_後左足.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後左足.Size = New System.Drawing.Size(78, 20)
        Me.Chk_後左足.TabIndex = 26
        Me.Chk_後左足.Text = "後左足"
        Me.Chk_後左足.UseVisualStyleBackColor = False
        '
        'Chk_後左足2
        '
        Me.Chk_後左足2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_後左足2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_後左足2.Enabled = False
        Me.Chk_後左足2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_後左足2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後左足2.Location = New System.Drawing.Point(220, 168)
        Me.Chk_後左足2.Name = "Chk_後左足2"
        Me.Chk_後左足2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_後左足2.Size = New System.Drawing.Size(42, 20)
        Me.Chk_後左足2.TabIndex = 27
        Me.Chk_後左足2.Text = "２"
        Me.Chk_後左足2.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(0, 244)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(494, 20)
        Me.Label13.TabIndex = 943
        Me.Label13.Text = "往療"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox_往療
        '
        Me.GroupBox_往療.Controls.Add(Me.Opt_往療なし)
        Me.GroupBox_往療.Controls.Add(Me.Opt_往療あり)
        Me.GroupBox_往療.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_往療.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_往療.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox_往療.Location = New System.Drawing.Point(2, 266)
        Me.GroupBox_往療.Name = "GroupBox_往療"
        Me.GroupBox_往療.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox_往療.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_往療.Size = New System.Drawing.Size(150, 40)
        Me.GroupBox_往療.TabIndex = 1
        Me.GroupBox_往療.TabStop = False
        Me.GroupBox_往療.Text = "往療"
        '
        'Opt_往療なし
        '
        Me.Opt_往療なし.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_往療なし.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_往療なし.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_往療なし.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_往療なし.Location = New System.Drawing.Point(10, 15)
        Me.Opt_往療なし.Name = "Opt_往療なし"
        Me.Opt_往療なし.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_往療なし.Size = New System.Drawing.Size(60, 20)
        Me.Opt_往療なし.TabIndex = 0
        Me.Opt_往療なし.Text = "なし"
        Me.Opt_往療なし.UseVisualStyleBackColor = False
        '
        'Opt_往療あり
        '
        Me.Opt_往療あり.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_往療あり.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_往療あり.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_往療あり.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_往療あり.Location = New System.Drawing.Point(75, 15)
        Me.Opt_往療あり.Name = "Opt_往療あり"
        Me.Opt_往療あり.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_往療あり.Size = New System.Drawing.Size(60, 20)
        Me.Opt_往療あり.TabIndex = 1
        Me.Opt_往療あり.Text = "あり"
        Me.Opt_往療あり.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.SteelBlue
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(158, 272)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(90, 27)
        Me.Label12.TabIndex = 944
        Me.Label12.Text = "理由コード"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chk_往療理由1
        '
        Me.Chk_往療理由1.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_往療理由1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_往療理由1.Enabled = False
        Me.Chk_往療理由1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_往療理由1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_往療理由1.Location = New System.Drawing.Point(254, 276)
        Me.Chk_往療理由1.Name = "Chk_往療理由1"
        Me.Chk_往療理由1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_往療理由1.Size = New System.Drawing.Size(45, 20)
        Me.Chk_往療理由1.TabIndex = 2
        Me.Chk_往療理由1.Text = "１"
        Me.Chk_往療理由1.UseVisualStyleBackColor = False
        '
        'Chk_往療理由2
        '
        Me.Chk_往療理由2.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_往療理由2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_往療理由2.Enabled = False
        Me.Chk_往療理由2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_往療理由2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_往療理由2.Location = New System.Drawing.Point(302, 276)
        Me.Chk_往療理由2.Name = "Chk_往療理由2"
        Me.Chk_往療理由2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_往療理由2.Size = New System.Drawing.Size(45, 20)
        Me.Chk_往療理由2.TabIndex = 3
        Me.Chk_往療理由2.Text = "２"
        Me.Chk_往療理由2.UseVisualStyleBackColor = False
        '
        'Chk_往療理由3
        '
        Me.Chk_往療理由3.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_往療理由3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_往療理由3.Enabled = False
        Me.Chk_往療理由3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_往療理由3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_往療理由3.Location = New System.Drawing.Point(350, 276)
        Me.Chk_往療理由3.Name = "Chk_往療理由3"
        Me.Chk_往療理由3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_往療理由3.Size = New System.Drawing.Size(45, 20)
        Me.Chk_往療理由3.TabIndex = 4
        Me.Chk_往療理由3.Text = "３"
        Me.Chk_往療理由3.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.SteelBlue
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(2, 310)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(90, 27)
        Me.Label32.TabIndex = 945
        Me.Label32.Text = "往療の理由"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '往療理由
        '
        Me.往療理由.AcceptsReturn = True
        Me.往療理由.BackColor = System.Drawing.SystemColors.Window
        Me.往療理由.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療理由.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療理由.Enabled = False
        Me.往療理由.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療理由.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療理由.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.往療理由.Location = New System.Drawing.Point(93, 310)
        Me.往療理由.MaxLength = 0
        Me.往療理由.Name = "往療理由"
        Me.往療理由.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療理由.Size = New System.Drawing.Size(399, 27)
        Me.往療理由.TabIndex = 5
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.SteelBlue
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(2, 341)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(28, 22)
        Me.Label33.TabIndex = 946
        Me.Label33.Text = "行"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.SteelBlue
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(29, 341)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(56, 22)
        Me.Label38.TabIndex = 947
        Me.Label38.Text = "往療ID"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.SteelBlue
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(84, 341)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(130, 22)
        Me.Label35.TabIndex = 948
        Me.Label35.Text = "前患家名"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.SteelBlue
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(213, 341)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(160, 22)
        Me.Label36.TabIndex = 949
        Me.Label36.Text = "住所"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.SteelBlue
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(372, 341)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(52, 22)
        Me.Label14.TabIndex = 950
        Me.Label14.Text = "距離"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.SteelBlue
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(423, 341)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(42, 22)
        Me.Label37.TabIndex = 951
        Me.Label37.Text = "特地"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術所_行
        '
        Me.施術所_行.BackColor = System.Drawing.SystemColors.Control
        Me.施術所_行.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術所_行.Cursor = System.Windows.Forms.Cursors.Default
        Me.施術所_行.Enabled = False
        Me.施術所_行.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術所_行.ForeColor = System.Drawing.SystemColors.ControlText
        Me.施術所_行.Location = New System.Drawing.Point(2, 362)
        Me.施術所_行.Name = "施術所_行"
        Me.施術所_行.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術所_行.Size = New System.Drawing.Size(28, 25)
        Me.施術所_行.TabIndex = 952
        Me.施術所_行.Text = "0"
        Me.施術所_行.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(29, 362)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(56, 25)
        Me.Label34.TabIndex = 953
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術所_前患家名
        '
        Me.施術所_前患家名.BackColor = System.Drawing.SystemColors.Window
        Me.施術所_前患家名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術所_前患家名.Cursor = System.Windows.Forms.Cursors.Default
        Me.施術所_前患家名.Enabled = False
        Me.施術所_前患家名.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術所_前患家名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.施術所_前患家名.Location = New System.Drawing.Point(84, 362)
        Me.施術所_前患家名.Name = "施術所_前患家名"
        Me.施術所_前患家名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術所_前患家名.Size = New System.Drawing.Size(130, 25)
        Me.施術所_前患家名.TabIndex = 954
        Me.施術所_前患家名.Text = "施術所"
        Me.施術所_前患家名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '施術所_住所
        '
        Me.施術所_住所.BackColor = System.Drawing.SystemColors.Window
        Me.施術所_住所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術所_住所.Cursor = System.Windows.Forms.Cursors.Default
        Me.施術所_住所.Enabled = False
        Me.施術所_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術所_住所.ForeColor = System.Drawing.SystemColors.ControlText
        Me.施術所_住所.Location = New System.Drawing.Point(213, 362)
        Me.施術所_住所.Name = "施術所_住所"
        Me.施術所_住所.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術所_住所.Size = New System.Drawing.Size(160, 25)
        Me.施術所_住所.TabIndex = 955
        Me.施術所_住所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '施術所_距離
        '
        Me.施術所_距離.AcceptsReturn = True
        Me.施術所_距離.BackColor = System.Drawing.SystemColors.Window
        Me.施術所_距離.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術所_距離.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術所_距離.Enabled = False
        Me.施術所_距離.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術所_距離.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術所_距離.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.施術所_距離.Location = New System.Drawing.Point(372, 362)
        Me.施術所_距離.MaxLength = 0
        Me.施術所_距離.Name = "施術所_距離"
        Me.施術所_距離.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術所_距離.Size = New System.Drawing.Size(52, 25)
        Me.施術所_距離.TabIndex = 6
        Me.施術所_距離.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '施術所_特別地域
        '
        Me.施術所_特別地域.BackColor = System.Drawing.SystemColors.Control
        Me.施術所_特別地域.Cursor = System.Windows.Forms.Cursors.Default
        Me.施術所_特別地域.Enabled = False
        Me.施術所_特別地域.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術所_特別地域.ForeColor = System.Drawing.SystemColors.ControlText
        Me.施術所_特別地域.Location = New System.Drawing.Point(437, 366)
        Me.施術所_特別地域.Name = "施術所_特別地域"
        Me.施術所_特別地域.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術所_特別地域.Size = New System.Drawing.Size(18, 17)
        Me.施術所_特別地域.TabIndex = 7
        Me.施術所_特別地域.Text = ""
        Me.施術所_特別地域.UseVisualStyleBackColor = False
        '
        '往療明細_行0
        '
        Me.往療明細_行0.BackColor = System.Drawing.SystemColors.Control
        Me.往療明細_行0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_行0.Cursor = System.Windows.Forms.Cursors.Default
        Me.往療明細_行0.Enabled = False
        Me.往療明細_行0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_行0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.往療明細_行0.Location = New System.Drawing.Point(2, 387)
        Me.往療明細_行0.Name = "往療明細_行0"
        Me.往療明細_行0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_行0.Size = New System.Drawing.Size(28, 25)
        Me.往療明細_行0.TabIndex = 956
        Me.往療明細_行0.Text = "1"
        Me.往療明細_行0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '往療明細_往療ID0
        '
        Me.往療明細_往療ID0.AcceptsReturn = True
        Me.往療明細_往療ID0.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_往療ID0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_往療ID0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_往療ID0.Enabled = False
        Me.往療明細_往療ID0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_往療ID0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_往療ID0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_往療ID0.Location = New System.Drawing.Point(29, 387)
        Me.往療明細_往療ID0.MaxLength = 0
        Me.往療明細_往療ID0.Name = "往療明細_往療ID0"
        Me.往療明細_往療ID0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_往療ID0.Size = New System.Drawing.Size(56, 25)
        Me.往療明細_往療ID0.TabIndex = 8
        Me.往療明細_往療ID0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '往療明細_前患家名0
        '
        Me.往療明細_前患家名0.AcceptsReturn = True
        Me.往療明細_前患家名0.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_前患家名0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_前患家名0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_前患家名0.Enabled = False
        Me.往療明細_前患家名0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_前患家名0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_前患家名0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.往療明細_前患家名0.Location = New System.Drawing.Point(84, 387)
        Me.往療明細_前患家名0.MaxLength = 0
        Me.往療明細_前患家名0.Name = "往療明細_前患家名0"
        Me.往療明細_前患家名0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_前患家名0.Size = New System.Drawing.Size(130, 25)
        Me.往療明細_前患家名0.TabIndex = 9
        '
        '往療明細_住所0
        '
        Me.往療明細_住所0.AcceptsReturn = True
        Me.往療明細_住所0.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_住所0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_住所0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_住所0.Enabled = False
        Me.往療明細_住所0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_住所0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_住所0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.往療明細_住所0.Location = New System.Drawing.Point(213, 387)
        Me.往療明細_住所0.MaxLength = 0
        Me.往療明細_住所0.Name = "往療明細_住所0"
        Me.往療明細_住所0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_住所0.Size = New System.Drawing.Size(160, 25)
        Me.往療明細_住所0.TabIndex = 10
        '
        '往療明細_距離0
        '
        Me.往療明細_距離0.AcceptsReturn = True
        Me.往療明細_距離0.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_距離0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_距離0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_距離0.Enabled = False
        Me.往療明細_距離0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_距離0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_距離0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_距離0.Location = New System.Drawing.Point(372, 387)
        Me.往療明細_距離0.MaxLength = 0
        Me.往療明細_距離0.Name = "往療明細_距離0"
        Me.往療明細_距離0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_距離0.Size = New System.Drawing.Size(52, 25)
        Me.往療明細_距離0.TabIndex = 11
        Me.往療明細_距離0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '往療明細_特別地域0
        '
        Me.往療明細_特別地域0.BackColor = System.Drawing.SystemColors.Control
        Me.往療明細_特別地域0.Cursor = System.Windows.Forms.Cursors.Default
        Me.往療明細_特別地域0.Enabled = False
        Me.往療明細_特別地域0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_特別地域0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.往療明細_特別地域0.Location = New System.Drawing.Point(437, 391)
        Me.往療明細_特別地域0.Name = "往療明細_特別地域0"
        Me.往療明細_特別地域0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_特別地域0.Size = New System.Drawing.Size(18, 17)
        Me.往療明細_特別地域0.TabIndex = 12
        Me.往療明細_特別地域0.Text = ""
        Me.往療明細_特別地域0.UseVisualStyleBackColor = False
        '
        '往療明細_行1
        '
        Me.往療明細_行1.BackColor = System.Drawing.SystemColors.Control
        Me.往療明細_行1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_行1.Cursor = System.Windows.Forms.Cursors.Default
        Me.往療明細_行1.Enabled = False
        Me.往療明細_行1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_行1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.往療明細_行1.Location = New System.Drawing.Point(2, 412)
        Me.往療明細_行1.Name = "往療明細_行1"
        Me.往療明細_行1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_行1.Size = New System.Drawing.Size(28, 25)
        Me.往療明細_行1.TabIndex = 957
        Me.往療明細_行1.Text = "2"
        Me.往療明細_行1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '往療明細_往療ID1
        '
        Me.往療明細_往療ID1.AcceptsReturn = True
        Me.往療明細_往療ID1.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_往療ID1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_往療ID1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_往療ID1.Enabled = False
        Me.往療明細_往療ID1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_往療ID1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_往療ID1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_往療ID1.Location = New System.Drawing.Point(29, 412)
        Me.往療明細_往療ID1.MaxLength = 0
        Me.往療明細_往療ID1.Name = "往療明細_往療ID1"
        Me.往療明細_往療ID1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_往療ID1.Size = New System.Drawing.Size(56, 25)
        Me.往療明細_往療ID1.TabIndex = 13
        Me.往療明細_往療ID1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '往療明細_前患家名1
        '
        Me.往療明細_前患家名1.AcceptsReturn = True
        Me.往療明細_前患家名1.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_前患家名1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_前患家名1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_前患家名1.Enabled = False
        Me.往療明細_前患家名1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_前患家名1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_前患家名1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.往療明細_前患家名1.Location = New System.Drawing.Point(84, 412)
        Me.往療明細_前患家名1.MaxLength = 0
        Me.往療明細_前患家名1.Name = "往療明細_前患家名1"
        Me.往療明細_前患家名1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_前患家名1.Size = New System.Drawing.Size(130, 25)
        Me.往療明細_前患家名1.TabIndex = 14
        '
        '往療明細_住所1
        '
        Me.往療明細_住所1.AcceptsReturn = True
        Me.往療明細_住所1.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_住所1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_住所1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_住所1.Enabled = False
        Me.往療明細_住所1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_住所1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_住所1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.往療明細_住所1.Location = New System.Drawing.Point(213, 412)
        Me.往療明細_住所1.MaxLength = 0
        Me.往療明細_住所1.Name = "往療明細_住所1"
        Me.往療明細_住所1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_住所1.Size = New System.Drawing.Size(160, 25)
        Me.往療明細_住所1.TabIndex = 15
        '
        '往療明細_距離1
        '
        Me.往療明細_距離1.AcceptsReturn = True
        Me.往療明細_距離1.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_距離1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_距離1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_距離1.Enabled = False
        Me.往療明細_距離1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_距離1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_距離1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_距離1.Location = New System.Drawing.Point(372, 412)
        Me.往療明細_距離1.MaxLength = 0
        Me.往療明細_距離1.Name = "往療明細_距離1"
        Me.往療明細_距離1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_距離1.Size = New System.Drawing.Size(52, 25)
        Me.往療明細_距離1.TabIndex = 16
        Me.往療明細_距離1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '往療明細_特別地域1
        '
        Me.往療明細_特別地域1.BackColor = System.Drawing.SystemColors.Control
        Me.往療明細_特別地域1.Cursor = System.Windows.Forms.Cursors.Default
        Me.往療明細_特別地域1.Enabled = False
        Me.往療明細_特別地域1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_特別地域1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.往療明細_特別地域1.Location = New System.Drawing.Point(437, 416)
        Me.往療明細_特別地域1.Name = "往療明細_特別地域1"
        Me.往療明細_特別地域1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_特別地域1.Size = New System.Drawing.Size(18, 17)
        Me.往療明細_特別地域1.TabIndex = 17
        Me.往療明細_特別地域1.Text = ""
        Me.往療明細_特別地域1.UseVisualStyleBackColor = False
        '
        '往療明細_行2
        '
        Me.往療明細_行2.BackColor = System.Drawing.SystemColors.Control
        Me.往療明細_行2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_行2.Cursor = System.Windows.Forms.Cursors.Default
        Me.往療明細_行2.Enabled = False
        Me.往療明細_行2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_行2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.往療明細_行2.Location = New System.Drawing.Point(2, 437)
        Me.往療明細_行2.Name = "往療明細_行2"
        Me.往療明細_行2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_行2.Size = New System.Drawing.Size(28, 25)
        Me.往療明細_行2.TabIndex = 958
        Me.往療明細_行2.Text = "3"
        Me.往療明細_行2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '往療明細_往療ID2
        '
        Me.往療明細_往療ID2.AcceptsReturn = True
        Me.往療明細_往療ID2.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_往療ID2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_往療ID2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_往療ID2.Enabled = False
        Me.往療明細_往療ID2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_往療ID2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_往療ID2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_往療ID2.Location = New System.Drawing.Point(29, 437)
        Me.往療明細_往療ID2.MaxLength = 0
        Me.往療明細_往療ID2.Name = "往療明細_往療ID2"
        Me.往療明細_往療ID2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_往療ID2.Size = New System.Drawing.Size(56, 25)
        Me.往療明細_往療ID2.TabIndex = 18
        Me.往療明細_往療ID2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '往療明細_前患家名2
        '
        Me.往療明細_前患家名2.AcceptsReturn = True
        Me.往療明細_前患家名2.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_前患家名2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_前患家名2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_前患家名2.Enabled = False
        Me.往療明細_前患家名2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_前患家名2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_前患家名2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.往療明細_前患家名2.Location = New System.Drawing.Point(84, 437)
        Me.往療明細_前患家名2.MaxLength = 0
        Me.往療明細_前患家名2.Name = "往療明細_前患家名2"
        Me.往療明細_前患家名2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_前患家名2.Size = New System.Drawing.Size(130, 25)
        Me.往療明細_前患家名2.TabIndex = 19
        '
        '往療明細_住所2
        '
        Me.往療明細_住所2.AcceptsReturn = True
        Me.往療明細_住所2.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_住所2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_住所2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_住所2.Enabled = False
        Me.往療明細_住所2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_住所2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_住所2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.往療明細_住所2.Location = New System.Drawing.Point(213, 437)
        Me.往療明細_住所2.MaxLength = 0
        Me.往療明細_住所2.Name = "往療明細_住所2"
        Me.往療明細_住所2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_住所2.Size = New System.Drawing.Size(160, 25)
        Me.往療明細_住所2.TabIndex = 20
        '
        '往療明細_距離2
        '
        Me.往療明細_距離2.AcceptsReturn = True
        Me.往療明細_距離2.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_距離2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_距離2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_距離2.Enabled = False
        Me.往療明細_距離2.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_距離2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_距離2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_距離2.Location = New System.Drawing.Point(372, 437)
        Me.往療明細_距離2.MaxLength = 0
        Me.往療明細_距離2.Name = "往療明細_距離2"
        Me.往療明細_距離2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_距離2.Size = New System.Drawing.Size(52, 25)
        Me.往療明細_距離2.TabIndex = 21
        Me.往療明細_距離2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '往療明細_特別地域2
        '
        Me.往療明細_特別地域2.BackColor = System.Drawing.SystemColors.Control
        Me.往療明細_特別地域2.Cursor = System.Windows.Forms.Cursors.Default
        Me.往療明細_特別地域2.Enabled = False
        Me.往療明細_特別地域2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_特別地域2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.往療明細_特別地域2.Location = New System.Drawing.Point(437, 441)
        Me.往療明細_特別地域2.Name = "往療明細_特別地域2"
        Me.往療明細_特別地域2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_特別地域2.Size = New System.Drawing.Size(18, 17)
        Me.往療明細_特別地域2.TabIndex = 22
        Me.往療明細_特別地域2.Text = ""
        Me.往療明細_特別地域2.UseVisualStyleBackColor = False
        '
        '往療明細_行3
        '
        Me.往療明細_行3.BackColor = System.Drawing.SystemColors.Control
        Me.往療明細_行3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_行3.Cursor = System.Windows.Forms.Cursors.Default
        Me.往療明細_行3.Enabled = False
        Me.往療明細_行3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_行3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.往療明細_行3.Location = New System.Drawing.Point(2, 462)
        Me.往療明細_行3.Name = "往療明細_行3"
        Me.往療明細_行3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_行3.Size = New System.Drawing.Size(28, 25)
        Me.往療明細_行3.TabIndex = 959
        Me.往療明細_行3.Text = "4"
        Me.往療明細_行3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '往療明細_往療ID3
        '
        Me.往療明細_往療ID3.AcceptsReturn = True
        Me.往療明細_往療ID3.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_往療ID3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_往療ID3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_往療ID3.Enabled = False
        Me.往療明細_往療ID3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_往療ID3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_往療ID3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_往療ID3.Location = New System.Drawing.Point(29, 462)
        Me.往療明細_往療ID3.MaxLength = 0
        Me.往療明細_往療ID3.Name = "往療明細_往療ID3"
        Me.往療明細_往療ID3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_往療ID3.Size = New System.Drawing.Size(56, 25)
        Me.往療明細_往療ID3.TabIndex = 23
        Me.往療明細_往療ID3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '往療明細_前患家名3
        '
        Me.往療明細_前患家名3.AcceptsReturn = True
        Me.往療明細_前患家名3.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_前患家名3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_前患家名3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_前患家名3.Enabled = False
        Me.往療明細_前患家名3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_前患家名3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_前患家名3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.往療明細_前患家名3.Location = New System.Drawing.Point(84, 462)
        Me.往療明細_前患家名3.MaxLength = 0
        Me.往療明細_前患家名3.Name = "往療明細_前患家名3"
        Me.往療明細_前患家名3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_前患家名3.Size = New System.Drawing.Size(130, 25)
        Me.往療明細_前患家名3.TabIndex = 24
        '
        '往療明細_住所3
        '
        Me.往療明細_住所3.AcceptsReturn = True
        Me.往療明細_住所3.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_住所3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_住所3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_住所3.Enabled = False
        Me.往療明細_住所3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_住所3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_住所3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.往療明細_住所3.Location = New System.Drawing.Point(213, 462)
        Me.往療明細_住所3.MaxLength = 0
        Me.往療明細_住所3.Name = "往療明細_住所3"
        Me.往療明細_住所3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_住所3.Size = New System.Drawing.Size(160, 25)
        Me.往療明細_住所3.TabIndex = 25
        '
        '往療明細_距離3
        '
        Me.往療明細_距離3.AcceptsReturn = True
        Me.往療明細_距離3.BackColor = System.Drawing.SystemColors.Window
        Me.往療明細_距離3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_距離3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.往療明細_距離3.Enabled = False
        Me.往療明細_距離3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_距離3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.往療明細_距離3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_距離3.Location = New System.Drawing.Point(372, 462)
        Me.往療明細_距離3.MaxLength = 0
        Me.往療明細_距離3.Name = "往療明細_距離3"
        Me.往療明細_距離3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_距離3.Size = New System.Drawing.Size(52, 25)
        Me.往療明細_距離3.TabIndex = 26
        Me.往療明細_距離3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '往療明細_特別地域3
        '
        Me.往療明細_特別地域3.BackColor = System.Drawing.SystemColors.Control
        Me.往療明細_特別地域3.Cursor = System.Windows.Forms.Cursors.Default
        Me.往療明細_特別地域3.Enabled = False
        Me.往療明細_特別地域3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.往療明細_特別地域3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.往療明細_特別地域3.Location = New System.Drawing.Point(437, 466)
        Me.往療明細_特別地域3.Name = "往療明細_特別地域3"
        Me.往療明細_特別地域3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.往療明細_特別地域3.Size = New System.Drawing.Size(18, 17)
        Me.往療明細_特別地域3.TabIndex = 27
        Me.往療明細_特別地域3.Text = ""
        Me.往療明細_特別地域3.UseVisualStyleBackColor = False
        '
        'VScrollBar
        '
        Me.VScrollBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.VScrollBar.Enabled = False
        Me.VScrollBar.LargeChange = 4
        Me.VScrollBar.Location = New System.Drawing.Point(466, 387)
        Me.VScrollBar.Maximum = 14
        Me.VScrollBar.Name = "VScrollBar"
        Me.VScrollBar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VScrollBar.Size = New System.Drawing.Size(20, 100)
        Me.VScrollBar.TabIndex = 898
        Me.VScrollBar.TabStop = False
        '
        'Btn_往療ID検索
        '
        Me.Btn_往療ID検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_往療ID検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_往療ID検索.Enabled = False
        Me.Btn_往療ID検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_往療ID検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_往療ID検索.Location = New System.Drawing.Point(2, 492)
        Me.Btn_往療ID検索.Name = "Btn_往療ID検索"
        Me.Btn_往療ID検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_往療ID検索.Size = New System.Drawing.Size(130, 36)
        Me.Btn_往療ID検索.TabIndex = 30
        Me.Btn_往療ID検索.Text = "往療ID検索"
        Me.Btn_往療ID検索.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Btn_往療ID検索.UseVisualStyleBackColor = False
        '
        'Btn_行挿入
        '
        Me.Btn_行挿入.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_行挿入.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_行挿入.Enabled = False
        Me.Btn_行挿入.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_行挿入.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_行挿入.Location = New System.Drawing.Point(140, 492)
        Me.Btn_行挿入.Name = "Btn_行挿入"
        Me.Btn_行挿入.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_行挿入.Size = New System.Drawing.Size(90, 36)
        Me.Btn_行挿入.TabIndex = 31
        Me.Btn_行挿入.Text = "行挿入"
        Me.Btn_行挿入.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Btn_行挿入.UseVisualStyleBackColor = False
        '
        'Btn_行削除
        '
        Me.Btn_行削除.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_行削除.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_行削除.Enabled = False
        Me.Btn_行削除.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_行削除.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_行削除.Location = New System.Drawing.Point(235, 492)
        Me.Btn_行削除.Name = "Btn_行削除"
        Me.Btn_行削除.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_行削除.Size = New System.Drawing.Size(90, 36)
        Me.Btn_行削除.TabIndex = 32
        Me.Btn_行削除.Text = "行削除"
        Me.Btn_行削除.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Btn_行削除.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DimGray
        Me.Label16.Location = New System.Drawing.Point(332, 502)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.TabIndex = 960
        Me.Label16.Text = "（往療IDでF1：検索）"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Size = New System.Drawing.Size(214, 178)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'Shape_前体幹
        '
        Me.Shape_前体幹.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前体幹.BorderWidth = 2
        Me.Shape_前体幹.FillColor = System.Drawing.Color.Navy
        Me.Shape_前体幹.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前体幹.Location = New System.Drawing.Point(39, 30)
        Me.Shape_前体幹.Name = "Shape_前体幹"
        Me.Shape_前体幹.Parent = Me.ShapeContainer1
        Me.Shape_前体幹.Size = New System.Drawing.Size(30, 70)
        '
        'Shape_前右腕
        '
        Me.Shape_前右腕.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前右腕.BorderWidth = 2
        Me.Shape_前右腕.FillColor = System.Drawing.Color.Navy
        Me.Shape_前右腕.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前右腕.Location = New System.Drawing.Point(16, 32)
        Me.Shape_前右腕.Name = "Shape_前右腕"
        Me.Shape_前右腕.Parent = Me.ShapeContainer1
        Me.Shape_前右腕.Size = New System.Drawing.Size(18, 72)
        '
        'Shape_前左腕
        '
        Me.Shape_前左腕.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前左腕.BorderWidth = 2
        Me.Shape_前左腕.FillColor = System.Drawing.Color.Navy
        Me.Shape_前左腕.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前左腕.Location = New System.Drawing.Point(74, 32)
        Me.Shape_前左腕.Name = "Shape_前左腕"
        Me.Shape_前左腕.Parent = Me.ShapeContainer1
        Me.Shape_前左腕.Size = New System.Drawing.Size(18, 72)
        '
        'Shape_前右足
        '
        Me.Shape_前右足.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前右足.BorderWidth = 2
        Me.Shape_前右足.FillColor = System.Drawing.Color.Navy
        Me.Shape_前右足.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前右足.Location = New System.Drawing.Point(34, 104)
        Me.Shape_前右足.Name = "Shape_前右足"
        Me.Shape_前右足.Parent = Me.ShapeContainer1
        Me.Shape_前右足.Size = New System.Drawing.Size(18, 70)
        '
        'Shape_前左足
        '
        Me.Shape_前左足.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前左足.BorderWidth = 2
        Me.Shape_前左足.FillColor = System.Drawing.Color.Navy
        Me.Shape_前左足.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前左足.Location = New System.Drawing.Point(56, 104)
        Me.Shape_前左足.Name = "Shape_前左足"
        Me.Shape_前左足.Parent = Me.ShapeContainer1
        Me.Shape_前左足.Size = New System.Drawing.Size(18, 70)
        '
        'Shape_後首
        '
        Me.Shape_後首.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後首.BorderWidth = 2
        Me.Shape_後首.FillColor = System.Drawing.Color.Navy
        Me.Shape_後首.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後首.Location = New System.Drawing.Point(154, 8)
        Me.Shape_後首.Name = "Shape_後首"
        Me.Shape_後首.Parent = Me.ShapeContainer1
        Me.Shape_後首.Size = New System.Drawing.Size(18, 18)
        '
        'Shape_後左肩
        '
        Me.Shape_後左肩.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後左肩.BorderWidth = 2
        Me.Shape_後左肩.FillColor = System.Drawing.Color.Navy
        Me.Shape_後左肩.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後左肩.Location = New System.Drawing.Point(128, 28)
        Me.Shape_後左肩.Name = "Shape_後左肩"
        Me.Shape_後左肩.Parent = Me.ShapeContainer1
        Me.Shape_後左肩.Size = New System.Drawing.Size(24, 16)
        '
        'Shape_後右肩
        '
        Me.Shape_後右肩.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後右肩.BorderWidth = 2
        Me.Shape_後右肩.FillColor = System.Drawing.Color.Navy
        Me.Shape_後右肩.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後右肩.Location = New System.Drawing.Point(174, 28)
        Me.Shape_後右肩.Name = "Shape_後右肩"
        Me.Shape_後右肩.Parent = Me.ShapeContainer1
        Me.Shape_後右肩.Size = New System.Drawing.Size(24, 16)
        '
        'Shape_後左腕
        '
        Me.Shape_後左腕.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後左腕.BorderWidth = 2
        Me.Shape_後左腕.FillColor = System.Drawing.Color.Navy
        Me.Shape_後左腕.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後左腕.Location = New System.Drawing.Point(116, 46)
        Me.Shape_後左腕.Name = "Shape_後左腕"
        Me.Shape_後左腕.Parent = Me.ShapeContainer1
        Me.Shape_後左腕.Size = New System.Drawing.Size(18, 64)
        '
        'Shape_後右腕
        '
        Me.Shape_後右腕.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後右腕.BorderWidth = 2
        Me.Shape_後右腕.FillColor = System.Drawing.Color.Navy
        Me.Shape_後右腕.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後右腕.Location = New System.Drawing.Point(192, 46)
        Me.Shape_後右腕.Name = "Shape_後右腕"
        Me.Shape_後右腕.Parent = Me.ShapeContainer1
        Me.Shape_後右腕.Size = New System.Drawing.Size(18, 64)
        '
        'Shape_後体幹
        '
        Me.Shape_後体幹.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後体幹.BorderWidth = 2
        Me.Shape_後体幹.FillColor = System.Drawing.Color.Navy
        Me.Shape_後体幹.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後体幹.Location = New System.Drawing.Point(146, 30)
        Me.Shape_後体幹.Name = "Shape_後体幹"
        Me.Shape_後体幹.Parent = Me.ShapeContainer1
        Me.Shape_後体幹.Size = New System.Drawing.Size(34, 48)
        '
        'Shape_後腰
        '
        Me.Shape_後腰.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後腰.BorderWidth = 2
        Me.Shape_後腰.FillColor = System.Drawing.Color.Navy
        Me.Shape_後腰.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後腰.Location = New System.Drawing.Point(146, 80)
        Me.Shape_後腰.Name = "Shape_後腰"
        Me.Shape_後腰.Parent = Me.ShapeContainer1
        Me.Shape_後腰.Size = New System.Drawing.Size(34, 24)
        '
        'Shape_後左足
        '
        Me.Shape_後左足.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後左足.BorderWidth = 2
        Me.Shape_後左足.FillColor = System.Drawing.Color.Navy
        Me.Shape_後左足.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後左足.Location = New System.Drawing.Point(142, 106)
        Me.Shape_後左足.Name = "Shape_後左足"
        Me.Shape_後左足.Parent = Me.ShapeContainer1
        Me.Shape_後左足.Size = New System.Drawing.Size(18, 68)
        '
        'Shape_後右足
        '
        Me.Shape_後右足.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後右足.BorderWidth = 2
        Me.Shape_後右足.FillColor = System.Drawing.Color.Navy
        Me.Shape_後右足.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後右足.Location = New System.Drawing.Point(166, 106)
        Me.Shape_後右足.Name = "Shape_後右足"
        Me.Shape_後右足.Parent = Me.ShapeContainer1
        Me.Shape_後右足.Size = New System.Drawing.Size(18, 68)
        '
        '患者シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.Btn_保険証)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.Btn_ESC)
        Me.Controls.Add(Me.Btn_保存)
        Me.Controls.Add(Me.Btn_削除)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.連続発行FLG)
        Me.Controls.Add(Me.Panel右)
        Me.Controls.Add(Me.Panel左)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Btn_検索)
        Me.Controls.Add(Me.患者ID)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.処理区分)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "患者シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "患者シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.Panel左.ResumeLayout(False)
        Me.Panel左.PerformLayout()
        Me.Panel右.ResumeLayout(False)
        Me.Panel右.PerformLayout()
        Me.GroupBox_負担割合.ResumeLayout(False)
        Me.GroupBox_負担割合.PerformLayout()
        Me.GroupBox_まる福自己負担.ResumeLayout(False)
        Me.GroupBox_まる福自己負担.PerformLayout()
        Me.GroupBox_保険施術別.ResumeLayout(False)
        Me.GroupBox_保険施術別.PerformLayout()
        Me.GroupBox_電療.ResumeLayout(False)
        Me.GroupBox_電療.PerformLayout()
        Me.GroupBox_変形.ResumeLayout(False)
        Me.GroupBox_変形.PerformLayout()
        Me.GroupBox_人体図.ResumeLayout(False)
        Me.GroupBox_人体図.PerformLayout()
        Me.GroupBox_往療.ResumeLayout(False)
        Me.GroupBox_往療.PerformLayout()
        CType(Me.Pic人体図, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
