<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class M余白設定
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Grp_余白 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_見出1 = New System.Windows.Forms.Label()
        Me.txt_上余白1 = New System.Windows.Forms.TextBox()
        Me.txt_左余白1 = New System.Windows.Forms.TextBox()
        Me.lbl_見出2 = New System.Windows.Forms.Label()
        Me.txt_上余白2 = New System.Windows.Forms.TextBox()
        Me.txt_左余白2 = New System.Windows.Forms.TextBox()
        Me.lbl_見出3 = New System.Windows.Forms.Label()
        Me.txt_上余白3 = New System.Windows.Forms.TextBox()
        Me.txt_左余白3 = New System.Windows.Forms.TextBox()
        Me.lbl_見出4 = New System.Windows.Forms.Label()
        Me.txt_上余白4 = New System.Windows.Forms.TextBox()
        Me.txt_左余白4 = New System.Windows.Forms.TextBox()
        Me.Grp_領収書 = New System.Windows.Forms.GroupBox()
        Me.RBtn_領収書A4 = New System.Windows.Forms.RadioButton()
        Me.RBtn_領収書A5 = New System.Windows.Forms.RadioButton()
        Me.Grp_印刷様式 = New System.Windows.Forms.GroupBox()
        Me.RBtn_標準様式 = New System.Windows.Forms.RadioButton()
        Me.RBtn_データ様式 = New System.Windows.Forms.RadioButton()
        Me.RBtn_施術様式 = New System.Windows.Forms.RadioButton()
        Me.Grp_レセプト様式 = New System.Windows.Forms.GroupBox()
        Me.RBtn_レセ旧様式 = New System.Windows.Forms.RadioButton()
        Me.RBtn_レセ新様式 = New System.Windows.Forms.RadioButton()
        Me.Grp_送付書 = New System.Windows.Forms.GroupBox()
        Me.RBtn_送付書A4 = New System.Windows.Forms.RadioButton()
        Me.RBtn_送付書A5 = New System.Windows.Forms.RadioButton()
        Me.Grp_委任欄 = New System.Windows.Forms.GroupBox()
        Me.RBtn_委任欄する = New System.Windows.Forms.RadioButton()
        Me.RBtn_委任欄しない = New System.Windows.Forms.RadioButton()
        Me.ToolStrip見出.SuspendLayout()
        Me.Grp_余白.SuspendLayout()
        Me.Grp_領収書.SuspendLayout()
        Me.Grp_印刷様式.SuspendLayout()
        Me.Grp_レセプト様式.SuspendLayout()
        Me.Grp_送付書.SuspendLayout()
        Me.Grp_委任欄.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.ToolStripSeparator2})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 0
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(150, 37)
        Me.ToolStripLabel1.Text = "余 白 設 定"
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ESC.ForeColor = System.Drawing.Color.White
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.Size = New System.Drawing.Size(94, 37)
        Me.Btn_ESC.Text = " 終   了 "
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
        Me.Btn_F12.Name = "Btn_F12"
        Me.Btn_F12.Size = New System.Drawing.Size(107, 37)
        Me.Btn_F12.Text = "保 存 F12"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'Grp_余白
        '
        Me.Grp_余白.Controls.Add(Me.Label1)
        Me.Grp_余白.Controls.Add(Me.Label2)
        Me.Grp_余白.Controls.Add(Me.lbl_見出1)
        Me.Grp_余白.Controls.Add(Me.txt_上余白1)
        Me.Grp_余白.Controls.Add(Me.txt_左余白1)
        Me.Grp_余白.Controls.Add(Me.lbl_見出2)
        Me.Grp_余白.Controls.Add(Me.txt_上余白2)
        Me.Grp_余白.Controls.Add(Me.txt_左余白2)
        Me.Grp_余白.Controls.Add(Me.lbl_見出3)
        Me.Grp_余白.Controls.Add(Me.txt_上余白3)
        Me.Grp_余白.Controls.Add(Me.txt_左余白3)
        Me.Grp_余白.Controls.Add(Me.lbl_見出4)
        Me.Grp_余白.Controls.Add(Me.txt_上余白4)
        Me.Grp_余白.Controls.Add(Me.txt_左余白4)
        Me.Grp_余白.Location = New System.Drawing.Point(12, 52)
        Me.Grp_余白.Name = "Grp_余白"
        Me.Grp_余白.Size = New System.Drawing.Size(460, 200)
        Me.Grp_余白.TabIndex = 1
        Me.Grp_余白.Text = "余白（cm）"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(190, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "上余白"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(320, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "左余白"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_見出1
        '
        Me.lbl_見出1.Location = New System.Drawing.Point(16, 52)
        Me.lbl_見出1.Name = "lbl_見出1"
        Me.lbl_見出1.Size = New System.Drawing.Size(160, 23)
        Me.lbl_見出1.TabIndex = 4
        Me.lbl_見出1.Text = "施術録(表面)"
        Me.lbl_見出1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_上余白1
        '
        Me.txt_上余白1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_上余白1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_上余白1.Location = New System.Drawing.Point(190, 52)
        Me.txt_上余白1.MaxLength = 5
        Me.txt_上余白1.Name = "txt_上余白1"
        Me.txt_上余白1.Size = New System.Drawing.Size(110, 23)
        Me.txt_上余白1.TabIndex = 5
        Me.txt_上余白1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_左余白1
        '
        Me.txt_左余白1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_左余白1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_左余白1.Location = New System.Drawing.Point(320, 52)
        Me.txt_左余白1.MaxLength = 5
        Me.txt_左余白1.Name = "txt_左余白1"
        Me.txt_左余白1.Size = New System.Drawing.Size(110, 23)
        Me.txt_左余白1.TabIndex = 6
        Me.txt_左余白1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_見出2
        '
        Me.lbl_見出2.Location = New System.Drawing.Point(16, 86)
        Me.lbl_見出2.Name = "lbl_見出2"
        Me.lbl_見出2.Size = New System.Drawing.Size(160, 23)
        Me.lbl_見出2.TabIndex = 7
        Me.lbl_見出2.Text = "施術録(裏面)"
        Me.lbl_見出2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_上余白2
        '
        Me.txt_上余白2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_上余白2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_上余白2.Location = New System.Drawing.Point(190, 86)
        Me.txt_上余白2.MaxLength = 5
        Me.txt_上余白2.Name = "txt_上余白2"
        Me.txt_上余白2.Size = New System.Drawing.Size(110, 23)
        Me.txt_上余白2.TabIndex = 8
        Me.txt_上余白2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_左余白2
        '
        Me.txt_左余白2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_左余白2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_左余白2.Location = New System.Drawing.Point(320, 86)
        Me.txt_左余白2.MaxLength = 5
        Me.txt_左余白2.Name = "txt_左余白2"
        Me.txt_左余白2.Size = New System.Drawing.Size(110, 23)
        Me.txt_左余白2.TabIndex = 9
        Me.txt_左余白2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_見出3
        '
        Me.lbl_見出3.Location = New System.Drawing.Point(16, 120)
        Me.lbl_見出3.Name = "lbl_見出3"
        Me.lbl_見出3.Size = New System.Drawing.Size(160, 23)
        Me.lbl_見出3.TabIndex = 10
        Me.lbl_見出3.Text = "レセプト"
        Me.lbl_見出3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_上余白3
        '
        Me.txt_上余白3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_上余白3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_上余白3.Location = New System.Drawing.Point(190, 120)
        Me.txt_上余白3.MaxLength = 5
        Me.txt_上余白3.Name = "txt_上余白3"
        Me.txt_上余白3.Size = New System.Drawing.Size(110, 23)
        Me.txt_上余白3.TabIndex = 11
        Me.txt_上余白3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_左余白3
        '
        Me.txt_左余白3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_左余白3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_左余白3.Location = New System.Drawing.Point(320, 120)
        Me.txt_左余白3.MaxLength = 5
        Me.txt_左余白3.Name = "txt_左余白3"
        Me.txt_左余白3.Size = New System.Drawing.Size(110, 23)
        Me.txt_左余白3.TabIndex = 12
        Me.txt_左余白3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_見出4
        '
        Me.lbl_見出4.Location = New System.Drawing.Point(16, 154)
        Me.lbl_見出4.Name = "lbl_見出4"
        Me.lbl_見出4.Size = New System.Drawing.Size(160, 23)
        Me.lbl_見出4.TabIndex = 13
        Me.lbl_見出4.Text = "総括表"
        Me.lbl_見出4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_上余白4
        '
        Me.txt_上余白4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_上余白4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_上余白4.Location = New System.Drawing.Point(190, 154)
        Me.txt_上余白4.MaxLength = 5
        Me.txt_上余白4.Name = "txt_上余白4"
        Me.txt_上余白4.Size = New System.Drawing.Size(110, 23)
        Me.txt_上余白4.TabIndex = 14
        Me.txt_上余白4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_左余白4
        '
        Me.txt_左余白4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_左余白4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_左余白4.Location = New System.Drawing.Point(320, 154)
        Me.txt_左余白4.MaxLength = 5
        Me.txt_左余白4.Name = "txt_左余白4"
        Me.txt_左余白4.Size = New System.Drawing.Size(110, 23)
        Me.txt_左余白4.TabIndex = 15
        Me.txt_左余白4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Grp_領収書
        '
        Me.Grp_領収書.Controls.Add(Me.RBtn_領収書A4)
        Me.Grp_領収書.Controls.Add(Me.RBtn_領収書A5)
        Me.Grp_領収書.Location = New System.Drawing.Point(490, 52)
        Me.Grp_領収書.Name = "Grp_領収書"
        Me.Grp_領収書.Size = New System.Drawing.Size(500, 58)
        Me.Grp_領収書.TabIndex = 16
        Me.Grp_領収書.Text = "領収書"
        '
        'RBtn_領収書A4
        '
        Me.RBtn_領収書A4.AutoSize = True
        Me.RBtn_領収書A4.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_領収書A4.Name = "RBtn_領収書A4"
        Me.RBtn_領収書A4.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_領収書A4.TabIndex = 17
        Me.RBtn_領収書A4.TabStop = True
        Me.RBtn_領収書A4.Text = "A4"
        Me.RBtn_領収書A4.UseVisualStyleBackColor = True
        '
        'RBtn_領収書A5
        '
        Me.RBtn_領収書A5.AutoSize = True
        Me.RBtn_領収書A5.Location = New System.Drawing.Point(170, 24)
        Me.RBtn_領収書A5.Name = "RBtn_領収書A5"
        Me.RBtn_領収書A5.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_領収書A5.TabIndex = 18
        Me.RBtn_領収書A5.TabStop = True
        Me.RBtn_領収書A5.Text = "A5"
        Me.RBtn_領収書A5.UseVisualStyleBackColor = True
        '
        'Grp_印刷様式
        '
        Me.Grp_印刷様式.Controls.Add(Me.RBtn_標準様式)
        Me.Grp_印刷様式.Controls.Add(Me.RBtn_データ様式)
        Me.Grp_印刷様式.Controls.Add(Me.RBtn_施術様式)
        Me.Grp_印刷様式.Location = New System.Drawing.Point(490, 116)
        Me.Grp_印刷様式.Name = "Grp_印刷様式"
        Me.Grp_印刷様式.Size = New System.Drawing.Size(500, 58)
        Me.Grp_印刷様式.TabIndex = 19
        Me.Grp_印刷様式.Text = "印刷様式"
        '
        'RBtn_標準様式
        '
        Me.RBtn_標準様式.AutoSize = True
        Me.RBtn_標準様式.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_標準様式.Name = "RBtn_標準様式"
        Me.RBtn_標準様式.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_標準様式.TabIndex = 20
        Me.RBtn_標準様式.TabStop = True
        Me.RBtn_標準様式.Text = "標準様式"
        Me.RBtn_標準様式.UseVisualStyleBackColor = True
        '
        'RBtn_データ様式
        '
        Me.RBtn_データ様式.AutoSize = True
        Me.RBtn_データ様式.Location = New System.Drawing.Point(170, 24)
        Me.RBtn_データ様式.Name = "RBtn_データ様式"
        Me.RBtn_データ様式.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_データ様式.TabIndex = 21
        Me.RBtn_データ様式.TabStop = True
        Me.RBtn_データ様式.Text = "データ様式"
        Me.RBtn_データ様式.UseVisualStyleBackColor = True
        '
        'RBtn_施術様式
        '
        Me.RBtn_施術様式.AutoSize = True
        Me.RBtn_施術様式.Location = New System.Drawing.Point(320, 24)
        Me.RBtn_施術様式.Name = "RBtn_施術様式"
        Me.RBtn_施術様式.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_施術様式.TabIndex = 22
        Me.RBtn_施術様式.TabStop = True
        Me.RBtn_施術様式.Text = "施術様式"
        Me.RBtn_施術様式.UseVisualStyleBackColor = True
        '
        'Grp_レセプト様式
        '
        Me.Grp_レセプト様式.Controls.Add(Me.RBtn_レセ旧様式)
        Me.Grp_レセプト様式.Controls.Add(Me.RBtn_レセ新様式)
        Me.Grp_レセプト様式.Location = New System.Drawing.Point(490, 180)
        Me.Grp_レセプト様式.Name = "Grp_レセプト様式"
        Me.Grp_レセプト様式.Size = New System.Drawing.Size(500, 58)
        Me.Grp_レセプト様式.TabIndex = 23
        Me.Grp_レセプト様式.Text = "レセプト様式"
        '
        'RBtn_レセ旧様式
        '
        Me.RBtn_レセ旧様式.AutoSize = True
        Me.RBtn_レセ旧様式.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_レセ旧様式.Name = "RBtn_レセ旧様式"
        Me.RBtn_レセ旧様式.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_レセ旧様式.TabIndex = 24
        Me.RBtn_レセ旧様式.TabStop = True
        Me.RBtn_レセ旧様式.Text = "旧様式"
        Me.RBtn_レセ旧様式.UseVisualStyleBackColor = True
        '
        'RBtn_レセ新様式
        '
        Me.RBtn_レセ新様式.AutoSize = True
        Me.RBtn_レセ新様式.Location = New System.Drawing.Point(170, 24)
        Me.RBtn_レセ新様式.Name = "RBtn_レセ新様式"
        Me.RBtn_レセ新様式.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_レセ新様式.TabIndex = 25
        Me.RBtn_レセ新様式.TabStop = True
        Me.RBtn_レセ新様式.Text = "新様式"
        Me.RBtn_レセ新様式.UseVisualStyleBackColor = True
        '
        'Grp_送付書
        '
        Me.Grp_送付書.Controls.Add(Me.RBtn_送付書A4)
        Me.Grp_送付書.Controls.Add(Me.RBtn_送付書A5)
        Me.Grp_送付書.Location = New System.Drawing.Point(490, 244)
        Me.Grp_送付書.Name = "Grp_送付書"
        Me.Grp_送付書.Size = New System.Drawing.Size(500, 58)
        Me.Grp_送付書.TabIndex = 26
        Me.Grp_送付書.Text = "福祉送付書"
        '
        'RBtn_送付書A4
        '
        Me.RBtn_送付書A4.AutoSize = True
        Me.RBtn_送付書A4.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_送付書A4.Name = "RBtn_送付書A4"
        Me.RBtn_送付書A4.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_送付書A4.TabIndex = 27
        Me.RBtn_送付書A4.TabStop = True
        Me.RBtn_送付書A4.Text = "A4"
        Me.RBtn_送付書A4.UseVisualStyleBackColor = True
        '
        'RBtn_送付書A5
        '
        Me.RBtn_送付書A5.AutoSize = True
        Me.RBtn_送付書A5.Location = New System.Drawing.Point(170, 24)
        Me.RBtn_送付書A5.Name = "RBtn_送付書A5"
        Me.RBtn_送付書A5.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_送付書A5.TabIndex = 28
        Me.RBtn_送付書A5.TabStop = True
        Me.RBtn_送付書A5.Text = "A5"
        Me.RBtn_送付書A5.UseVisualStyleBackColor = True
        '
        'Grp_委任欄
        '
        Me.Grp_委任欄.Controls.Add(Me.RBtn_委任欄する)
        Me.Grp_委任欄.Controls.Add(Me.RBtn_委任欄しない)
        Me.Grp_委任欄.Location = New System.Drawing.Point(490, 308)
        Me.Grp_委任欄.Name = "Grp_委任欄"
        Me.Grp_委任欄.Size = New System.Drawing.Size(500, 58)
        Me.Grp_委任欄.TabIndex = 29
        Me.Grp_委任欄.Text = "委任欄"
        '
        'RBtn_委任欄する
        '
        Me.RBtn_委任欄する.AutoSize = True
        Me.RBtn_委任欄する.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_委任欄する.Name = "RBtn_委任欄する"
        Me.RBtn_委任欄する.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_委任欄する.TabIndex = 30
        Me.RBtn_委任欄する.TabStop = True
        Me.RBtn_委任欄する.Text = "する"
        Me.RBtn_委任欄する.UseVisualStyleBackColor = True
        '
        'RBtn_委任欄しない
        '
        Me.RBtn_委任欄しない.AutoSize = True
        Me.RBtn_委任欄しない.Location = New System.Drawing.Point(170, 24)
        Me.RBtn_委任欄しない.Name = "RBtn_委任欄しない"
        Me.RBtn_委任欄しない.Size = New System.Drawing.Size(120, 20)
        Me.RBtn_委任欄しない.TabIndex = 31
        Me.RBtn_委任欄しない.TabStop = True
        Me.RBtn_委任欄しない.Text = "しない"
        Me.RBtn_委任欄しない.UseVisualStyleBackColor = True
        '
        'M余白設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 400)
        Me.Controls.Add(Me.Grp_余白)
        Me.Controls.Add(Me.Grp_領収書)
        Me.Controls.Add(Me.Grp_印刷様式)
        Me.Controls.Add(Me.Grp_レセプト様式)
        Me.Controls.Add(Me.Grp_送付書)
        Me.Controls.Add(Me.Grp_委任欄)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "M余白設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "余白設定"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.Grp_余白.ResumeLayout(False)
        Me.Grp_余白.PerformLayout()
        Me.Grp_領収書.ResumeLayout(False)
        Me.Grp_領収書.PerformLayout()
        Me.Grp_印刷様式.ResumeLayout(False)
        Me.Grp_印刷様式.PerformLayout()
        Me.Grp_レセプト様式.ResumeLayout(False)
        Me.Grp_レセプト様式.PerformLayout()
        Me.Grp_送付書.ResumeLayout(False)
        Me.Grp_送付書.PerformLayout()
        Me.Grp_委任欄.ResumeLayout(False)
        Me.Grp_委任欄.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Btn_ESC As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Btn_F12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Grp_余白 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_見出1 As System.Windows.Forms.Label
    Friend WithEvents txt_上余白1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_左余白1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_見出2 As System.Windows.Forms.Label
    Friend WithEvents txt_上余白2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_左余白2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_見出3 As System.Windows.Forms.Label
    Friend WithEvents txt_上余白3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_左余白3 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_見出4 As System.Windows.Forms.Label
    Friend WithEvents txt_上余白4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_左余白4 As System.Windows.Forms.TextBox
    Friend WithEvents Grp_領収書 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_領収書A4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_領収書A5 As System.Windows.Forms.RadioButton
    Friend WithEvents Grp_印刷様式 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_標準様式 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_データ様式 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_施術様式 As System.Windows.Forms.RadioButton
    Friend WithEvents Grp_レセプト様式 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_レセ旧様式 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_レセ新様式 As System.Windows.Forms.RadioButton
    Friend WithEvents Grp_送付書 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_送付書A4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_送付書A5 As System.Windows.Forms.RadioButton
    Friend WithEvents Grp_委任欄 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_委任欄する As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_委任欄しない As System.Windows.Forms.RadioButton
End Class
