<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 集計表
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.lbl_当月度 = New System.Windows.Forms.Label()
        Me.lbl_施術者名 = New System.Windows.Forms.Label()
        Me.GroupBox_集計対象 = New System.Windows.Forms.GroupBox()
        Me.RBtn_通常 = New System.Windows.Forms.RadioButton()
        Me.RBtn_返戻 = New System.Windows.Forms.RadioButton()
        Me.RBtn_全て = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cmb_保険種別 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.保険者番号 = New System.Windows.Forms.TextBox()
        Me.Btn_総括表 = New System.Windows.Forms.Button()
        Me.Btn_総括票1国保 = New System.Windows.Forms.Button()
        Me.Btn_総括票2国保 = New System.Windows.Forms.Button()
        Me.Btn_総括票2その他 = New System.Windows.Forms.Button()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.GroupBox_集計対象.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 377)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(640, 23)
        Me.StatusStrip.TabIndex = 20
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("メイリオ", 9!)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(116, 18)
        Me.ToolStripStatusLabel.Text = "集計表　起動中..."
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(640, 40)
        Me.ToolStrip見出.TabIndex = 21
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "集計表"
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!)
        Me.Btn_ESC.ForeColor = System.Drawing.Color.White
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.Text = " 終   了 "
        '
        'lbl_当月度
        '
        Me.lbl_当月度.AutoSize = True
        Me.lbl_当月度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.lbl_当月度.Location = New System.Drawing.Point(20, 55)
        Me.lbl_当月度.Name = "lbl_当月度"
        Me.lbl_当月度.Size = New System.Drawing.Size(0, 19)
        '
        'lbl_施術者名
        '
        Me.lbl_施術者名.AutoSize = True
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14!, System.Drawing.FontStyle.Bold)
        Me.lbl_施術者名.Location = New System.Drawing.Point(260, 55)
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Size = New System.Drawing.Size(0, 19)
        '
        'GroupBox_集計対象
        '
        Me.GroupBox_集計対象.Controls.Add(Me.RBtn_通常)
        Me.GroupBox_集計対象.Controls.Add(Me.RBtn_返戻)
        Me.GroupBox_集計対象.Controls.Add(Me.RBtn_全て)
        Me.GroupBox_集計対象.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Bold)
        Me.GroupBox_集計対象.Location = New System.Drawing.Point(20, 90)
        Me.GroupBox_集計対象.Name = "GroupBox_集計対象"
        Me.GroupBox_集計対象.Size = New System.Drawing.Size(600, 60)
        Me.GroupBox_集計対象.TabIndex = 0
        Me.GroupBox_集計対象.TabStop = False
        Me.GroupBox_集計対象.Text = "集計対象"
        '
        'RBtn_通常
        '
        Me.RBtn_通常.AutoSize = True
        Me.RBtn_通常.Checked = True
        Me.RBtn_通常.Location = New System.Drawing.Point(20, 25)
        Me.RBtn_通常.Name = "RBtn_通常"
        Me.RBtn_通常.TabIndex = 0
        Me.RBtn_通常.TabStop = True
        Me.RBtn_通常.Text = "当月分"
        '
        'RBtn_返戻
        '
        Me.RBtn_返戻.AutoSize = True
        Me.RBtn_返戻.Location = New System.Drawing.Point(200, 25)
        Me.RBtn_返戻.Name = "RBtn_返戻"
        Me.RBtn_返戻.TabIndex = 1
        Me.RBtn_返戻.Text = "当月の返戻分"
        '
        'RBtn_全て
        '
        Me.RBtn_全て.AutoSize = True
        Me.RBtn_全て.Location = New System.Drawing.Point(400, 25)
        Me.RBtn_全て.Name = "RBtn_全て"
        Me.RBtn_全て.TabIndex = 2
        Me.RBtn_全て.Text = "全て"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(20, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "保険種別"
        '
        'Cmb_保険種別
        '
        Me.Cmb_保険種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_保険種別.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.Cmb_保険種別.Location = New System.Drawing.Point(120, 166)
        Me.Cmb_保険種別.Name = "Cmb_保険種別"
        Me.Cmb_保険種別.Size = New System.Drawing.Size(200, 24)
        Me.Cmb_保険種別.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(340, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "保険者番号"
        '
        '保険者番号
        '
        Me.保険者番号.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!)
        Me.保険者番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.保険者番号.Location = New System.Drawing.Point(460, 166)
        Me.保険者番号.MaxLength = 8
        Me.保険者番号.Name = "保険者番号"
        Me.保険者番号.Size = New System.Drawing.Size(120, 24)
        Me.保険者番号.TabIndex = 2
        '
        'Btn_総括表
        '
        Me.Btn_総括表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold)
        Me.Btn_総括表.Location = New System.Drawing.Point(20, 220)
        Me.Btn_総括表.Name = "Btn_総括表"
        Me.Btn_総括表.Size = New System.Drawing.Size(290, 55)
        Me.Btn_総括表.TabIndex = 3
        Me.Btn_総括表.Text = "総括表"
        Me.Btn_総括表.UseVisualStyleBackColor = True
        '
        'Btn_総括票1国保
        '
        Me.Btn_総括票1国保.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold)
        Me.Btn_総括票1国保.Location = New System.Drawing.Point(330, 220)
        Me.Btn_総括票1国保.Name = "Btn_総括票1国保"
        Me.Btn_総括票1国保.Size = New System.Drawing.Size(290, 55)
        Me.Btn_総括票1国保.TabIndex = 4
        Me.Btn_総括票1国保.Text = "総括票（Ⅰ）国保連合"
        Me.Btn_総括票1国保.UseVisualStyleBackColor = True
        '
        'Btn_総括票2国保
        '
        Me.Btn_総括票2国保.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold)
        Me.Btn_総括票2国保.Location = New System.Drawing.Point(20, 295)
        Me.Btn_総括票2国保.Name = "Btn_総括票2国保"
        Me.Btn_総括票2国保.Size = New System.Drawing.Size(290, 55)
        Me.Btn_総括票2国保.TabIndex = 5
        Me.Btn_総括票2国保.Text = "総括票（Ⅱ）国保連合"
        Me.Btn_総括票2国保.UseVisualStyleBackColor = True
        '
        'Btn_総括票2その他
        '
        Me.Btn_総括票2その他.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13!, System.Drawing.FontStyle.Bold)
        Me.Btn_総括票2その他.Location = New System.Drawing.Point(330, 295)
        Me.Btn_総括票2その他.Name = "Btn_総括票2その他"
        Me.Btn_総括票2その他.Size = New System.Drawing.Size(290, 55)
        Me.Btn_総括票2その他.TabIndex = 6
        Me.Btn_総括票2その他.Text = "総括票（Ⅱ）その他"
        Me.Btn_総括票2その他.UseVisualStyleBackColor = True
        '
        '集計表
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(640, 400)
        Me.Controls.Add(Me.Btn_総括票2その他)
        Me.Controls.Add(Me.Btn_総括票2国保)
        Me.Controls.Add(Me.Btn_総括票1国保)
        Me.Controls.Add(Me.Btn_総括表)
        Me.Controls.Add(Me.保険者番号)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Cmb_保険種別)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox_集計対象)
        Me.Controls.Add(Me.lbl_施術者名)
        Me.Controls.Add(Me.lbl_当月度)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.StatusStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "集計表"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "集計表"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.GroupBox_集計対象.ResumeLayout(False)
        Me.GroupBox_集計対象.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Btn_ESC As System.Windows.Forms.ToolStripButton
    Friend WithEvents lbl_当月度 As System.Windows.Forms.Label
    Friend WithEvents lbl_施術者名 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_集計対象 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_通常 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_返戻 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_全て As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Cmb_保険種別 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 保険者番号 As System.Windows.Forms.TextBox
    Friend WithEvents Btn_総括表 As System.Windows.Forms.Button
    Friend WithEvents Btn_総括票1国保 As System.Windows.Forms.Button
    Friend WithEvents Btn_総括票2国保 As System.Windows.Forms.Button
    Friend WithEvents Btn_総括票2その他 As System.Windows.Forms.Button
End Class
