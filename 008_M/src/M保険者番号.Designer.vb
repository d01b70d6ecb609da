<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class M保険者番号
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M保険者番号))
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
        Me.Btn_行挿入 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.txt_所在地00 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_所在地01 = New System.Windows.Forms.TextBox()
        Me.txt_所在地03 = New System.Windows.Forms.TextBox()
        Me.txt_所在地02 = New System.Windows.Forms.TextBox()
        Me.txt_所在地04 = New System.Windows.Forms.TextBox()
        Me.txt_所在地09 = New System.Windows.Forms.TextBox()
        Me.txt_所在地08 = New System.Windows.Forms.TextBox()
        Me.txt_所在地07 = New System.Windows.Forms.TextBox()
        Me.txt_所在地06 = New System.Windows.Forms.TextBox()
        Me.txt_所在地05 = New System.Windows.Forms.TextBox()
        Me.txt_所在地14 = New System.Windows.Forms.TextBox()
        Me.txt_所在地13 = New System.Windows.Forms.TextBox()
        Me.txt_所在地12 = New System.Windows.Forms.TextBox()
        Me.txt_所在地11 = New System.Windows.Forms.TextBox()
        Me.txt_所在地10 = New System.Windows.Forms.TextBox()
        Me.txt_所在地19 = New System.Windows.Forms.TextBox()
        Me.txt_所在地18 = New System.Windows.Forms.TextBox()
        Me.txt_所在地17 = New System.Windows.Forms.TextBox()
        Me.txt_所在地16 = New System.Windows.Forms.TextBox()
        Me.txt_所在地15 = New System.Windows.Forms.TextBox()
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
        Me.StatusStrip.TabIndex = 61
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(128, 18)
        Me.StatusBarLabel.Text = "保険者番号　起動中..."
        '
        'txt_CD18
        '
        Me.txt_CD18.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD18.Location = New System.Drawing.Point(76, 543)
        Me.txt_CD18.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD18.MaxLength = 10
        Me.txt_CD18.Name = "txt_CD18"
        Me.txt_CD18.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD18.TabIndex = 54
        Me.txt_CD18.WordWrap = False
        '
        'txt_名称18
        '
        Me.txt_名称18.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称18.Location = New System.Drawing.Point(180, 543)
        Me.txt_名称18.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称18.MaxLength = 0
        Me.txt_名称18.Name = "txt_名称18"
        Me.txt_名称18.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称18.TabIndex = 55
        Me.txt_名称18.WordWrap = False
        '
        'txt_CD17
        '
        Me.txt_CD17.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD17.Location = New System.Drawing.Point(76, 518)
        Me.txt_CD17.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD17.MaxLength = 10
        Me.txt_CD17.Name = "txt_CD17"
        Me.txt_CD17.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD17.TabIndex = 51
        Me.txt_CD17.WordWrap = False
        '
        'txt_名称17
        '
        Me.txt_名称17.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称17.Location = New System.Drawing.Point(180, 518)
        Me.txt_名称17.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称17.MaxLength = 0
        Me.txt_名称17.Name = "txt_名称17"
        Me.txt_名称17.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称17.TabIndex = 52
        Me.txt_名称17.WordWrap = False
        '
        'txt_CD16
        '
        Me.txt_CD16.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD16.Location = New System.Drawing.Point(76, 493)
        Me.txt_CD16.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD16.MaxLength = 10
        Me.txt_CD16.Name = "txt_CD16"
        Me.txt_CD16.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD16.TabIndex = 48
        Me.txt_CD16.WordWrap = False
        '
        'txt_名称16
        '
        Me.txt_名称16.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称16.Location = New System.Drawing.Point(180, 493)
        Me.txt_名称16.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称16.MaxLength = 0
        Me.txt_名称16.Name = "txt_名称16"
        Me.txt_名称16.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称16.TabIndex = 49
        Me.txt_名称16.WordWrap = False
        '
        'txt_CD15
        '
        Me.txt_CD15.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD15.Location = New System.Drawing.Point(76, 468)
        Me.txt_CD15.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD15.MaxLength = 10
        Me.txt_CD15.Name = "txt_CD15"
        Me.txt_CD15.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD15.TabIndex = 45
        Me.txt_CD15.WordWrap = False
        '
        'txt_名称15
        '
        Me.txt_名称15.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称15.Location = New System.Drawing.Point(180, 468)
        Me.txt_名称15.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称15.MaxLength = 0
        Me.txt_名称15.Name = "txt_名称15"
        Me.txt_名称15.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称15.TabIndex = 46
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
        Me.txt_CD19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD19.Location = New System.Drawing.Point(76, 568)
        Me.txt_CD19.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD19.MaxLength = 10
        Me.txt_CD19.Name = "txt_CD19"
        Me.txt_CD19.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD19.TabIndex = 57
        Me.txt_CD19.WordWrap = False
        '
        'txt_名称19
        '
        Me.txt_名称19.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称19.Location = New System.Drawing.Point(180, 568)
        Me.txt_名称19.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称19.MaxLength = 0
        Me.txt_名称19.Name = "txt_名称19"
        Me.txt_名称19.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称19.TabIndex = 58
        Me.txt_名称19.WordWrap = False
        '
        'VScrollBar
        '
        Me.VScrollBar.LargeChange = 20
        Me.VScrollBar.Location = New System.Drawing.Point(957, 94)
        Me.VScrollBar.Maximum = 499
        Me.VScrollBar.Name = "VScrollBar"
        Me.VScrollBar.Size = New System.Drawing.Size(22, 500)
        Me.VScrollBar.TabIndex = 60
        '
        'txt_CD03
        '
        Me.txt_CD03.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD03.Location = New System.Drawing.Point(76, 166)
        Me.txt_CD03.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD03.MaxLength = 10
        Me.txt_CD03.Name = "txt_CD03"
        Me.txt_CD03.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD03.TabIndex = 9
        Me.txt_CD03.WordWrap = False
        '
        'txt_名称03
        '
        Me.txt_名称03.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称03.Location = New System.Drawing.Point(180, 166)
        Me.txt_名称03.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称03.MaxLength = 0
        Me.txt_名称03.Name = "txt_名称03"
        Me.txt_名称03.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称03.TabIndex = 10
        Me.txt_名称03.WordWrap = False
        '
        'txt_CD02
        '
        Me.txt_CD02.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD02.Location = New System.Drawing.Point(76, 141)
        Me.txt_CD02.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD02.MaxLength = 10
        Me.txt_CD02.Name = "txt_CD02"
        Me.txt_CD02.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD02.TabIndex = 6
        Me.txt_CD02.WordWrap = False
        '
        'txt_名称02
        '
        Me.txt_名称02.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称02.Location = New System.Drawing.Point(180, 141)
        Me.txt_名称02.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称02.MaxLength = 0
        Me.txt_名称02.Name = "txt_名称02"
        Me.txt_名称02.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称02.TabIndex = 7
        Me.txt_名称02.WordWrap = False
        '
        'txt_CD01
        '
        Me.txt_CD01.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD01.Location = New System.Drawing.Point(76, 116)
        Me.txt_CD01.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD01.MaxLength = 10
        Me.txt_CD01.Name = "txt_CD01"
        Me.txt_CD01.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD01.TabIndex = 3
        Me.txt_CD01.WordWrap = False
        '
        'txt_名称01
        '
        Me.txt_名称01.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称01.Location = New System.Drawing.Point(180, 116)
        Me.txt_名称01.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称01.MaxLength = 0
        Me.txt_名称01.Name = "txt_名称01"
        Me.txt_名称01.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称01.TabIndex = 4
        Me.txt_名称01.WordWrap = False
        '
        'txt_CD00
        '
        Me.txt_CD00.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD00.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD00.Location = New System.Drawing.Point(76, 91)
        Me.txt_CD00.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD00.MaxLength = 10
        Me.txt_CD00.Name = "txt_CD00"
        Me.txt_CD00.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD00.TabIndex = 0
        Me.txt_CD00.WordWrap = False
        '
        'txt_名称00
        '
        Me.txt_名称00.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称00.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称00.Location = New System.Drawing.Point(180, 91)
        Me.txt_名称00.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称00.MaxLength = 0
        Me.txt_名称00.Name = "txt_名称00"
        Me.txt_名称00.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称00.TabIndex = 1
        Me.txt_名称00.WordWrap = False
        '
        'txt_CD14
        '
        Me.txt_CD14.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD14.Location = New System.Drawing.Point(76, 443)
        Me.txt_CD14.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD14.MaxLength = 10
        Me.txt_CD14.Name = "txt_CD14"
        Me.txt_CD14.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD14.TabIndex = 42
        Me.txt_CD14.WordWrap = False
        '
        'txt_名称14
        '
        Me.txt_名称14.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称14.Location = New System.Drawing.Point(180, 443)
        Me.txt_名称14.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称14.MaxLength = 0
        Me.txt_名称14.Name = "txt_名称14"
        Me.txt_名称14.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称14.TabIndex = 43
        Me.txt_名称14.WordWrap = False
        '
        'txt_CD13
        '
        Me.txt_CD13.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD13.Location = New System.Drawing.Point(76, 418)
        Me.txt_CD13.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD13.MaxLength = 10
        Me.txt_CD13.Name = "txt_CD13"
        Me.txt_CD13.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD13.TabIndex = 39
        Me.txt_CD13.WordWrap = False
        '
        'txt_名称13
        '
        Me.txt_名称13.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称13.Location = New System.Drawing.Point(180, 418)
        Me.txt_名称13.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称13.MaxLength = 0
        Me.txt_名称13.Name = "txt_名称13"
        Me.txt_名称13.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称13.TabIndex = 40
        Me.txt_名称13.WordWrap = False
        '
        'txt_CD12
        '
        Me.txt_CD12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD12.Location = New System.Drawing.Point(76, 393)
        Me.txt_CD12.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD12.MaxLength = 10
        Me.txt_CD12.Name = "txt_CD12"
        Me.txt_CD12.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD12.TabIndex = 36
        Me.txt_CD12.WordWrap = False
        '
        'txt_名称12
        '
        Me.txt_名称12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称12.Location = New System.Drawing.Point(180, 393)
        Me.txt_名称12.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称12.MaxLength = 0
        Me.txt_名称12.Name = "txt_名称12"
        Me.txt_名称12.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称12.TabIndex = 37
        Me.txt_名称12.WordWrap = False
        '
        'txt_CD11
        '
        Me.txt_CD11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD11.Location = New System.Drawing.Point(76, 368)
        Me.txt_CD11.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD11.MaxLength = 10
        Me.txt_CD11.Name = "txt_CD11"
        Me.txt_CD11.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD11.TabIndex = 33
        Me.txt_CD11.WordWrap = False
        '
        'txt_名称11
        '
        Me.txt_名称11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称11.Location = New System.Drawing.Point(180, 368)
        Me.txt_名称11.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称11.MaxLength = 0
        Me.txt_名称11.Name = "txt_名称11"
        Me.txt_名称11.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称11.TabIndex = 34
        Me.txt_名称11.WordWrap = False
        '
        'txt_CD10
        '
        Me.txt_CD10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD10.Location = New System.Drawing.Point(76, 343)
        Me.txt_CD10.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD10.MaxLength = 10
        Me.txt_CD10.Name = "txt_CD10"
        Me.txt_CD10.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD10.TabIndex = 30
        Me.txt_CD10.WordWrap = False
        '
        'txt_名称10
        '
        Me.txt_名称10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称10.Location = New System.Drawing.Point(180, 343)
        Me.txt_名称10.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称10.MaxLength = 0
        Me.txt_名称10.Name = "txt_名称10"
        Me.txt_名称10.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称10.TabIndex = 31
        Me.txt_名称10.WordWrap = False
        '
        'txt_CD09
        '
        Me.txt_CD09.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD09.Location = New System.Drawing.Point(76, 316)
        Me.txt_CD09.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD09.MaxLength = 10
        Me.txt_CD09.Name = "txt_CD09"
        Me.txt_CD09.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD09.TabIndex = 27
        Me.txt_CD09.WordWrap = False
        '
        'txt_名称09
        '
        Me.txt_名称09.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称09.Location = New System.Drawing.Point(180, 316)
        Me.txt_名称09.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称09.MaxLength = 0
        Me.txt_名称09.Name = "txt_名称09"
        Me.txt_名称09.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称09.TabIndex = 28
        Me.txt_名称09.WordWrap = False
        '
        'txt_CD08
        '
        Me.txt_CD08.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD08.Location = New System.Drawing.Point(76, 291)
        Me.txt_CD08.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD08.MaxLength = 10
        Me.txt_CD08.Name = "txt_CD08"
        Me.txt_CD08.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD08.TabIndex = 24
        Me.txt_CD08.WordWrap = False
        '
        'txt_名称08
        '
        Me.txt_名称08.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称08.Location = New System.Drawing.Point(180, 291)
        Me.txt_名称08.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称08.MaxLength = 0
        Me.txt_名称08.Name = "txt_名称08"
        Me.txt_名称08.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称08.TabIndex = 25
        Me.txt_名称08.WordWrap = False
        '
        'txt_CD07
        '
        Me.txt_CD07.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD07.Location = New System.Drawing.Point(76, 266)
        Me.txt_CD07.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD07.MaxLength = 10
        Me.txt_CD07.Name = "txt_CD07"
        Me.txt_CD07.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD07.TabIndex = 21
        Me.txt_CD07.WordWrap = False
        '
        'txt_名称07
        '
        Me.txt_名称07.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称07.Location = New System.Drawing.Point(180, 266)
        Me.txt_名称07.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称07.MaxLength = 0
        Me.txt_名称07.Name = "txt_名称07"
        Me.txt_名称07.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称07.TabIndex = 22
        Me.txt_名称07.WordWrap = False
        '
        'txt_CD06
        '
        Me.txt_CD06.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD06.Location = New System.Drawing.Point(76, 241)
        Me.txt_CD06.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD06.MaxLength = 10
        Me.txt_CD06.Name = "txt_CD06"
        Me.txt_CD06.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD06.TabIndex = 18
        Me.txt_CD06.WordWrap = False
        '
        'txt_名称06
        '
        Me.txt_名称06.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称06.Location = New System.Drawing.Point(180, 241)
        Me.txt_名称06.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称06.MaxLength = 0
        Me.txt_名称06.Name = "txt_名称06"
        Me.txt_名称06.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称06.TabIndex = 19
        Me.txt_名称06.WordWrap = False
        '
        'txt_CD05
        '
        Me.txt_CD05.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD05.Location = New System.Drawing.Point(76, 216)
        Me.txt_CD05.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD05.MaxLength = 10
        Me.txt_CD05.Name = "txt_CD05"
        Me.txt_CD05.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD05.TabIndex = 15
        Me.txt_CD05.WordWrap = False
        '
        'txt_名称05
        '
        Me.txt_名称05.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称05.Location = New System.Drawing.Point(180, 216)
        Me.txt_名称05.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称05.MaxLength = 0
        Me.txt_名称05.Name = "txt_名称05"
        Me.txt_名称05.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称05.TabIndex = 16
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
        Me.lbl_行06.Location = New System.Drawing.Point(25, 243)
        Me.lbl_行06.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行06.Name = "lbl_行06"
        Me.lbl_行06.Size = New System.Drawing.Size(50, 23)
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
        Me.lbl_行05.Location = New System.Drawing.Point(25, 218)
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
        Me.lbl_行04.Size = New System.Drawing.Size(50, 25)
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
        Me.lbl_名称.Location = New System.Drawing.Point(181, 62)
        Me.lbl_名称.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_名称.Name = "lbl_名称"
        Me.lbl_名称.Size = New System.Drawing.Size(404, 28)
        Me.lbl_名称.TabIndex = 205
        Me.lbl_名称.Text = "保険者名"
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
        Me.Label2.Size = New System.Drawing.Size(104, 28)
        Me.Label2.TabIndex = 204
        Me.Label2.Text = "保険者番号"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'txt_CD04
        '
        Me.txt_CD04.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD04.Location = New System.Drawing.Point(76, 191)
        Me.txt_CD04.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD04.MaxLength = 10
        Me.txt_CD04.Name = "txt_CD04"
        Me.txt_CD04.Size = New System.Drawing.Size(105, 26)
        Me.txt_CD04.TabIndex = 12
        Me.txt_CD04.WordWrap = False
        '
        'txt_名称04
        '
        Me.txt_名称04.BackColor = System.Drawing.SystemColors.Window
        Me.txt_名称04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_名称04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_名称04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_名称04.Location = New System.Drawing.Point(180, 191)
        Me.txt_名称04.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_名称04.MaxLength = 0
        Me.txt_名称04.Name = "txt_名称04"
        Me.txt_名称04.Size = New System.Drawing.Size(406, 26)
        Me.txt_名称04.TabIndex = 13
        Me.txt_名称04.WordWrap = False
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.Btn_行削除, Me.ToolStripSeparator3, Me.Btn_行挿入, Me.ToolStripSeparator4})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 60
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(197, 37)
        Me.ToolStripLabel1.Text = "保 険 者 番 号"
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
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 40)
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
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 40)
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
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 40)
        '
        'txt_所在地00
        '
        Me.txt_所在地00.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地00.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地00.Location = New System.Drawing.Point(585, 91)
        Me.txt_所在地00.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地00.MaxLength = 0
        Me.txt_所在地00.Name = "txt_所在地00"
        Me.txt_所在地00.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地00.TabIndex = 2
        Me.txt_所在地00.WordWrap = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(586, 62)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(370, 28)
        Me.Label1.TabIndex = 223
        Me.Label1.Text = "所在地"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'txt_所在地01
        '
        Me.txt_所在地01.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地01.Location = New System.Drawing.Point(585, 116)
        Me.txt_所在地01.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地01.MaxLength = 0
        Me.txt_所在地01.Name = "txt_所在地01"
        Me.txt_所在地01.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地01.TabIndex = 5
        Me.txt_所在地01.WordWrap = False
        '
        'txt_所在地03
        '
        Me.txt_所在地03.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地03.Location = New System.Drawing.Point(585, 166)
        Me.txt_所在地03.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地03.MaxLength = 0
        Me.txt_所在地03.Name = "txt_所在地03"
        Me.txt_所在地03.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地03.TabIndex = 11
        Me.txt_所在地03.WordWrap = False
        '
        'txt_所在地02
        '
        Me.txt_所在地02.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地02.Location = New System.Drawing.Point(585, 141)
        Me.txt_所在地02.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地02.MaxLength = 0
        Me.txt_所在地02.Name = "txt_所在地02"
        Me.txt_所在地02.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地02.TabIndex = 8
        Me.txt_所在地02.WordWrap = False
        '
        'txt_所在地04
        '
        Me.txt_所在地04.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地04.Location = New System.Drawing.Point(585, 191)
        Me.txt_所在地04.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地04.MaxLength = 0
        Me.txt_所在地04.Name = "txt_所在地04"
        Me.txt_所在地04.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地04.TabIndex = 14
        Me.txt_所在地04.WordWrap = False
        '
        'txt_所在地09
        '
        Me.txt_所在地09.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地09.Location = New System.Drawing.Point(585, 316)
        Me.txt_所在地09.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地09.MaxLength = 0
        Me.txt_所在地09.Name = "txt_所在地09"
        Me.txt_所在地09.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地09.TabIndex = 29
        Me.txt_所在地09.WordWrap = False
        '
        'txt_所在地08
        '
        Me.txt_所在地08.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地08.Location = New System.Drawing.Point(585, 291)
        Me.txt_所在地08.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地08.MaxLength = 0
        Me.txt_所在地08.Name = "txt_所在地08"
        Me.txt_所在地08.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地08.TabIndex = 26
        Me.txt_所在地08.WordWrap = False
        '
        'txt_所在地07
        '
        Me.txt_所在地07.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地07.Location = New System.Drawing.Point(585, 266)
        Me.txt_所在地07.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地07.MaxLength = 0
        Me.txt_所在地07.Name = "txt_所在地07"
        Me.txt_所在地07.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地07.TabIndex = 23
        Me.txt_所在地07.WordWrap = False
        '
        'txt_所在地06
        '
        Me.txt_所在地06.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地06.Location = New System.Drawing.Point(585, 241)
        Me.txt_所在地06.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地06.MaxLength = 0
        Me.txt_所在地06.Name = "txt_所在地06"
        Me.txt_所在地06.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地06.TabIndex = 20
        Me.txt_所在地06.WordWrap = False
        '
        'txt_所在地05
        '
        Me.txt_所在地05.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地05.Location = New System.Drawing.Point(585, 216)
        Me.txt_所在地05.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地05.MaxLength = 0
        Me.txt_所在地05.Name = "txt_所在地05"
        Me.txt_所在地05.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地05.TabIndex = 17
        Me.txt_所在地05.WordWrap = False
        '
        'txt_所在地14
        '
        Me.txt_所在地14.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地14.Location = New System.Drawing.Point(585, 443)
        Me.txt_所在地14.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地14.MaxLength = 0
        Me.txt_所在地14.Name = "txt_所在地14"
        Me.txt_所在地14.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地14.TabIndex = 44
        Me.txt_所在地14.WordWrap = False
        '
        'txt_所在地13
        '
        Me.txt_所在地13.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地13.Location = New System.Drawing.Point(585, 418)
        Me.txt_所在地13.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地13.MaxLength = 0
        Me.txt_所在地13.Name = "txt_所在地13"
        Me.txt_所在地13.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地13.TabIndex = 41
        Me.txt_所在地13.WordWrap = False
        '
        'txt_所在地12
        '
        Me.txt_所在地12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地12.Location = New System.Drawing.Point(585, 393)
        Me.txt_所在地12.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地12.MaxLength = 0
        Me.txt_所在地12.Name = "txt_所在地12"
        Me.txt_所在地12.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地12.TabIndex = 38
        Me.txt_所在地12.WordWrap = False
        '
        'txt_所在地11
        '
        Me.txt_所在地11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地11.Location = New System.Drawing.Point(585, 368)
        Me.txt_所在地11.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地11.MaxLength = 0
        Me.txt_所在地11.Name = "txt_所在地11"
        Me.txt_所在地11.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地11.TabIndex = 35
        Me.txt_所在地11.WordWrap = False
        '
        'txt_所在地10
        '
        Me.txt_所在地10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地10.Location = New System.Drawing.Point(585, 343)
        Me.txt_所在地10.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地10.MaxLength = 0
        Me.txt_所在地10.Name = "txt_所在地10"
        Me.txt_所在地10.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地10.TabIndex = 32
        Me.txt_所在地10.WordWrap = False
        '
        'txt_所在地19
        '
        Me.txt_所在地19.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地19.Location = New System.Drawing.Point(585, 568)
        Me.txt_所在地19.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地19.MaxLength = 0
        Me.txt_所在地19.Name = "txt_所在地19"
        Me.txt_所在地19.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地19.TabIndex = 59
        Me.txt_所在地19.WordWrap = False
        '
        'txt_所在地18
        '
        Me.txt_所在地18.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地18.Location = New System.Drawing.Point(585, 543)
        Me.txt_所在地18.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地18.MaxLength = 0
        Me.txt_所在地18.Name = "txt_所在地18"
        Me.txt_所在地18.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地18.TabIndex = 56
        Me.txt_所在地18.WordWrap = False
        '
        'txt_所在地17
        '
        Me.txt_所在地17.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地17.Location = New System.Drawing.Point(585, 518)
        Me.txt_所在地17.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地17.MaxLength = 0
        Me.txt_所在地17.Name = "txt_所在地17"
        Me.txt_所在地17.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地17.TabIndex = 53
        Me.txt_所在地17.WordWrap = False
        '
        'txt_所在地16
        '
        Me.txt_所在地16.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地16.Location = New System.Drawing.Point(585, 493)
        Me.txt_所在地16.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地16.MaxLength = 0
        Me.txt_所在地16.Name = "txt_所在地16"
        Me.txt_所在地16.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地16.TabIndex = 50
        Me.txt_所在地16.WordWrap = False
        '
        'txt_所在地15
        '
        Me.txt_所在地15.BackColor = System.Drawing.SystemColors.Window
        Me.txt_所在地15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_所在地15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_所在地15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt_所在地15.Location = New System.Drawing.Point(585, 468)
        Me.txt_所在地15.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_所在地15.MaxLength = 0
        Me.txt_所在地15.Name = "txt_所在地15"
        Me.txt_所在地15.Size = New System.Drawing.Size(371, 26)
        Me.txt_所在地15.TabIndex = 47
        Me.txt_所在地15.WordWrap = False
        '
        'M保険者番号
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 642)
        Me.Controls.Add(Me.txt_所在地19)
        Me.Controls.Add(Me.txt_所在地18)
        Me.Controls.Add(Me.txt_所在地17)
        Me.Controls.Add(Me.txt_所在地16)
        Me.Controls.Add(Me.txt_所在地15)
        Me.Controls.Add(Me.txt_所在地14)
        Me.Controls.Add(Me.txt_所在地13)
        Me.Controls.Add(Me.txt_所在地12)
        Me.Controls.Add(Me.txt_所在地11)
        Me.Controls.Add(Me.txt_所在地10)
        Me.Controls.Add(Me.txt_所在地09)
        Me.Controls.Add(Me.txt_所在地08)
        Me.Controls.Add(Me.txt_所在地07)
        Me.Controls.Add(Me.txt_所在地06)
        Me.Controls.Add(Me.txt_所在地05)
        Me.Controls.Add(Me.txt_所在地04)
        Me.Controls.Add(Me.txt_所在地03)
        Me.Controls.Add(Me.txt_所在地02)
        Me.Controls.Add(Me.txt_所在地01)
        Me.Controls.Add(Me.txt_所在地00)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip見出)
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
        Me.Name = "M保険者番号"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "保険者番号"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusBarLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents VScrollBar As System.Windows.Forms.VScrollBar
    Friend WithEvents txt_CD18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD15 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称15 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行19 As System.Windows.Forms.Label
    Friend WithEvents lbl_行18 As System.Windows.Forms.Label
    Friend WithEvents lbl_行17 As System.Windows.Forms.Label
    Friend WithEvents lbl_行16 As System.Windows.Forms.Label
    Friend WithEvents lbl_行15 As System.Windows.Forms.Label
    Friend WithEvents txt_CD19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD00 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称00 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD09 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称09 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD08 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称08 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_CD05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称05 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_行14 As System.Windows.Forms.Label
    Friend WithEvents lbl_行13 As System.Windows.Forms.Label
    Friend WithEvents lbl_行12 As System.Windows.Forms.Label
    Friend WithEvents lbl_行11 As System.Windows.Forms.Label
    Friend WithEvents lbl_行10 As System.Windows.Forms.Label
    Friend WithEvents lbl_行09 As System.Windows.Forms.Label
    Friend WithEvents lbl_行08 As System.Windows.Forms.Label
    Friend WithEvents lbl_行07 As System.Windows.Forms.Label
    Friend WithEvents lbl_行06 As System.Windows.Forms.Label
    Friend WithEvents lbl_行05 As System.Windows.Forms.Label
    Friend WithEvents lbl_行04 As System.Windows.Forms.Label
    Friend WithEvents lbl_行03 As System.Windows.Forms.Label
    Friend WithEvents lbl_行02 As System.Windows.Forms.Label
    Friend WithEvents lbl_行01 As System.Windows.Forms.Label
    Friend WithEvents lbl_行00 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_名称 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_CD04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_名称04 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Btn_ESC As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Btn_F12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txt_所在地00 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_所在地01 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地03 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地02 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地04 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地09 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地08 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地07 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地06 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地05 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_所在地15 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Btn_行削除 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Btn_行挿入 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
