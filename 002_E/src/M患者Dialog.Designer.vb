<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class M患者Dialog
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M患者Dialog))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Sch_フリガナ = New System.Windows.Forms.TextBox()
        Me.Sch_患者名 = New System.Windows.Forms.TextBox()
        Me.Sch_住所 = New System.Windows.Forms.TextBox()
        Me.DataGridView = New System.Windows.Forms.DataGridView()
        Me.患者名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.住所 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.施術 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.保険種別 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.患者ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sch_患者ID = New System.Windows.Forms.TextBox()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Sch_施術 = New System.Windows.Forms.ComboBox()
        Me.Sch_保険種別 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip.SuspendLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 570)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1004, 22)
        Me.StatusStrip.TabIndex = 117
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(165, 17)
        Me.ToolStripStatusLabel.Text = "患者データ 検索画面　起動中..."
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 530)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 25)
        Me.Label4.TabIndex = 121
        Me.Label4.Text = "条件"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Sch_フリガナ
        '
        Me.Sch_フリガナ.BackColor = System.Drawing.SystemColors.Window
        Me.Sch_フリガナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sch_フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sch_フリガナ.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.Sch_フリガナ.Location = New System.Drawing.Point(264, 530)
        Me.Sch_フリガナ.MaxLength = 0
        Me.Sch_フリガナ.Name = "Sch_フリガナ"
        Me.Sch_フリガナ.Size = New System.Drawing.Size(191, 25)
        Me.Sch_フリガナ.TabIndex = 2
        '
        'Sch_患者名
        '
        Me.Sch_患者名.BackColor = System.Drawing.SystemColors.Window
        Me.Sch_患者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sch_患者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sch_患者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Sch_患者名.Location = New System.Drawing.Point(75, 530)
        Me.Sch_患者名.MaxLength = 0
        Me.Sch_患者名.Name = "Sch_患者名"
        Me.Sch_患者名.Size = New System.Drawing.Size(190, 25)
        Me.Sch_患者名.TabIndex = 1
        '
        'Sch_住所
        '
        Me.Sch_住所.BackColor = System.Drawing.SystemColors.Window
        Me.Sch_住所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sch_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sch_住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Sch_住所.Location = New System.Drawing.Point(454, 530)
        Me.Sch_住所.MaxLength = 0
        Me.Sch_住所.Name = "Sch_住所"
        Me.Sch_住所.Size = New System.Drawing.Size(281, 25)
        Me.Sch_住所.TabIndex = 3
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.AllowUserToDeleteRows = False
        Me.DataGridView.AllowUserToResizeColumns = False
        Me.DataGridView.AllowUserToResizeRows = False
        Me.DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView.ColumnHeadersHeight = 26
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.患者名, Me.フリガナ, Me.住所, Me.施術, Me.保険種別, Me.患者ID})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView.EnableHeadersVisualStyles = False
        Me.DataGridView.Location = New System.Drawing.Point(17, 57)
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView.RowHeadersWidth = 58
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView.RowTemplate.Height = 26
        Me.DataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView.Size = New System.Drawing.Size(968, 460)
        Me.DataGridView.StandardTab = True
        Me.DataGridView.TabIndex = 0
        '
        '患者名
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.患者名.DefaultCellStyle = DataGridViewCellStyle5
        Me.患者名.Frozen = True
        Me.患者名.HeaderText = "患者名"
        Me.患者名.Name = "患者名"
        Me.患者名.ReadOnly = True
        Me.患者名.Width = 190
        '
        'フリガナ
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.フリガナ.DefaultCellStyle = DataGridViewCellStyle6
        Me.フリガナ.Frozen = True
        Me.フリガナ.HeaderText = "フリガナ"
        Me.フリガナ.Name = "フリガナ"
        Me.フリガナ.ReadOnly = True
        Me.フリガナ.Width = 190
        '
        '住所
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.住所.DefaultCellStyle = DataGridViewCellStyle7
        Me.住所.Frozen = True
        Me.住所.HeaderText = "住所"
        Me.住所.Name = "住所"
        Me.住所.ReadOnly = True
        Me.住所.Width = 280
        '
        '施術
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.施術.DefaultCellStyle = DataGridViewCellStyle8
        Me.施術.HeaderText = "施術"
        Me.施術.Name = "施術"
        Me.施術.ReadOnly = True
        Me.施術.Width = 46
        '
        '保険種別
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.保険種別.DefaultCellStyle = DataGridViewCellStyle9
        Me.保険種別.HeaderText = "保険種別"
        Me.保険種別.Name = "保険種別"
        Me.保険種別.ReadOnly = True
        Me.保険種別.Width = 135
        '
        '患者ID
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.NullValue = Nothing
        Me.患者ID.DefaultCellStyle = DataGridViewCellStyle10
        Me.患者ID.HeaderText = "ID"
        Me.患者ID.Name = "患者ID"
        Me.患者ID.ReadOnly = True
        Me.患者ID.Width = 50
        '
        'Sch_患者ID
        '
        Me.Sch_患者ID.BackColor = System.Drawing.SystemColors.Window
        Me.Sch_患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sch_患者ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sch_患者ID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Sch_患者ID.Location = New System.Drawing.Point(915, 530)
        Me.Sch_患者ID.MaxLength = 4
        Me.Sch_患者ID.Name = "Sch_患者ID"
        Me.Sch_患者ID.Size = New System.Drawing.Size(50, 25)
        Me.Sch_患者ID.TabIndex = 6
        Me.Sch_患者ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F11, Me.ToolStripSeparator2})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 7
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(193, 37)
        Me.ToolStripLabel1.Text = "患者データ検索"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ESC.ForeColor = System.Drawing.Color.White
        Me.Btn_ESC.Image = CType(ComponentResourceManager.GetObject("Btn_ESC.Image"), System.Drawing.Image)
        Me.Btn_ESC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ESC.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_ESC.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.Size = New System.Drawing.Size(98, 37)
        Me.Btn_ESC.Text = "戻る ESC"
        Me.Btn_ESC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'Btn_F11
        '
        Me.Btn_F11.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_F11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_F11.ForeColor = System.Drawing.Color.White
        Me.Btn_F11.Image = CType(ComponentResourceManager.GetObject("Btn_F11.Image"), System.Drawing.Image)
        Me.Btn_F11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_F11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_F11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_F11.Name = "Btn_F11"
        Me.Btn_F11.Size = New System.Drawing.Size(135, 37)
        Me.Btn_F11.Text = "条件クリア F11"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'Sch_施術
        '
        Me.Sch_施術.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Sch_施術.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!)
        Me.Sch_施術.FormattingEnabled = True
        Me.Sch_施術.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Sch_施術.IntegralHeight = False
        Me.Sch_施術.Items.AddRange(New Object() {"マ", "鍼"})
        Me.Sch_施術.Location = New System.Drawing.Point(734, 530)
        Me.Sch_施術.Name = "Sch_施術"
        Me.Sch_施術.Size = New System.Drawing.Size(47, 25)
        Me.Sch_施術.TabIndex = 4
        '
        'Sch_保険種別
        '
        Me.Sch_保険種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Sch_保険種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!)
        Me.Sch_保険種別.FormattingEnabled = True
        Me.Sch_保険種別.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.Sch_保険種別.IntegralHeight = False
        Me.Sch_保険種別.Location = New System.Drawing.Point(780, 530)
        Me.Sch_保険種別.Name = "Sch_保険種別"
        Me.Sch_保険種別.Size = New System.Drawing.Size(136, 25)
        Me.Sch_保険種別.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(391, 290)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(223, 13)
        Me.Label12.TabIndex = 684
        Me.Label12.Text = "★AutoScalemodeは、DPI設定にする！"
        Me.Label12.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(38, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(480, 13)
        Me.Label1.TabIndex = 686
        Me.Label1.Text = "※AllowUserToResizeColumns、RowsをFalseにして、ユーザーが幅変更不可にしている"
        Me.Label1.Visible = False
        '
        'M患者Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 592)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Sch_保険種別)
        Me.Controls.Add(Me.Sch_施術)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Sch_患者ID)
        Me.Controls.Add(Me.DataGridView)
        Me.Controls.Add(Me.Sch_住所)
        Me.Controls.Add(Me.Sch_フリガナ)
        Me.Controls.Add(Me.Sch_患者名)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StatusStrip)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "M患者Dialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents Sch_フリガナ As TextBox
    Friend WithEvents Sch_患者名 As TextBox
    Friend WithEvents Sch_住所 As TextBox
    Friend WithEvents DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Sch_患者ID As TextBox
    Friend WithEvents ToolStrip見出 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents Btn_ESC As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents Sch_施術 As ComboBox
    Friend WithEvents Sch_保険種別 As ComboBox
    Friend WithEvents Btn_F11 As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents 患者名 As DataGridViewTextBoxColumn
    Friend WithEvents フリガナ As DataGridViewTextBoxColumn
    Friend WithEvents 住所 As DataGridViewTextBoxColumn
    Friend WithEvents 施術 As DataGridViewTextBoxColumn
    Friend WithEvents 保険種別 As DataGridViewTextBoxColumn
    Friend WithEvents 患者ID As DataGridViewTextBoxColumn
    Public WithEvents Label12 As Label
    Public WithEvents Label1 As Label
End Class
