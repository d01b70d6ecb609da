<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class M同意医師Dialog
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
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M同意医師Dialog))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Sch_フリガナ = New System.Windows.Forms.TextBox()
        Me.Sch_医師名 = New System.Windows.Forms.TextBox()
        Me.Sch_病院名 = New System.Windows.Forms.TextBox()
        Me.DataGridView = New System.Windows.Forms.DataGridView()
        Me.医師名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.フリガナ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.病院名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.医師ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sch_医師ID = New System.Windows.Forms.TextBox()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.StatusStrip.SuspendLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 569)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(965, 23)
        Me.StatusStrip.TabIndex = 117
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(168, 18)
        Me.ToolStripStatusLabel.Text = "同意医師 検索画面　起動中..."
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 530)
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
        Me.Sch_フリガナ.Location = New System.Drawing.Point(265, 530)
        Me.Sch_フリガナ.MaxLength = 0
        Me.Sch_フリガナ.Name = "Sch_フリガナ"
        Me.Sch_フリガナ.Size = New System.Drawing.Size(190, 25)
        Me.Sch_フリガナ.TabIndex = 1
        '
        'Sch_医師名
        '
        Me.Sch_医師名.BackColor = System.Drawing.SystemColors.Window
        Me.Sch_医師名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sch_医師名.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sch_医師名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Sch_医師名.Location = New System.Drawing.Point(76, 530)
        Me.Sch_医師名.MaxLength = 0
        Me.Sch_医師名.Name = "Sch_医師名"
        Me.Sch_医師名.Size = New System.Drawing.Size(190, 25)
        Me.Sch_医師名.TabIndex = 0
        '
        'Sch_病院名
        '
        Me.Sch_病院名.BackColor = System.Drawing.SystemColors.Window
        Me.Sch_病院名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sch_病院名.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sch_病院名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.Sch_病院名.Location = New System.Drawing.Point(454, 530)
        Me.Sch_病院名.MaxLength = 0
        Me.Sch_病院名.Name = "Sch_病院名"
        Me.Sch_病院名.Size = New System.Drawing.Size(426, 25)
        Me.Sch_病院名.TabIndex = 2
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.AllowUserToDeleteRows = False
        Me.DataGridView.AllowUserToResizeColumns = False
        Me.DataGridView.AllowUserToResizeRows = False
        Me.DataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridView.ColumnHeadersHeight = 26
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.医師名, Me.フリガナ, Me.病院名, Me.医師ID})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridView.EnableHeadersVisualStyles = False
        Me.DataGridView.Location = New System.Drawing.Point(17, 57)
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.ReadOnly = True
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView.RowHeadersWidth = 58
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!)
        DataGridViewCellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.DataGridView.RowTemplate.Height = 25
        Me.DataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView.Size = New System.Drawing.Size(930, 460)
        Me.DataGridView.StandardTab = True
        Me.DataGridView.TabIndex = 4
        '
        '医師名
        '
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.医師名.DefaultCellStyle = DataGridViewCellStyle27
        Me.医師名.Frozen = True
        Me.医師名.HeaderText = "医師名"
        Me.医師名.Name = "医師名"
        Me.医師名.ReadOnly = True
        Me.医師名.Width = 190
        '
        'フリガナ
        '
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.フリガナ.DefaultCellStyle = DataGridViewCellStyle28
        Me.フリガナ.Frozen = True
        Me.フリガナ.HeaderText = "フリガナ"
        Me.フリガナ.Name = "フリガナ"
        Me.フリガナ.ReadOnly = True
        Me.フリガナ.Width = 190
        '
        '病院名
        '
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.病院名.DefaultCellStyle = DataGridViewCellStyle29
        Me.病院名.Frozen = True
        Me.病院名.HeaderText = "病院名"
        Me.病院名.Name = "病院名"
        Me.病院名.ReadOnly = True
        Me.病院名.Width = 423
        '
        '医師ID
        '
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.NullValue = Nothing
        Me.医師ID.DefaultCellStyle = DataGridViewCellStyle30
        Me.医師ID.HeaderText = "ID"
        Me.医師ID.Name = "医師ID"
        Me.医師ID.ReadOnly = True
        Me.医師ID.Width = 50
        '
        'Sch_医師ID
        '
        Me.Sch_医師ID.BackColor = System.Drawing.SystemColors.Window
        Me.Sch_医師ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sch_医師ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Sch_医師ID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Sch_医師ID.Location = New System.Drawing.Point(879, 530)
        Me.Sch_医師ID.MaxLength = 3
        Me.Sch_医師ID.Name = "Sch_医師ID"
        Me.Sch_医師ID.Size = New System.Drawing.Size(50, 25)
        Me.Sch_医師ID.TabIndex = 3
        Me.Sch_医師ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(965, 40)
        Me.ToolStrip見出.TabIndex = 127
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(247, 37)
        Me.ToolStripLabel1.Text = "同意医師データ検索"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ESC.ForeColor = System.Drawing.Color.White
        Me.Btn_ESC.Image = CType(resources.GetObject("Btn_ESC.Image"), System.Drawing.Image)
        Me.Btn_ESC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ESC.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_ESC.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.Size = New System.Drawing.Size(103, 37)
        Me.Btn_ESC.Text = "戻る ESC "
        Me.Btn_ESC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(371, 290)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(223, 13)
        Me.Label12.TabIndex = 684
        Me.Label12.Text = "★AutoScalemodeは、DPI設定にする！"
        Me.Label12.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(270, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(221, 16)
        Me.Label7.TabIndex = 721
        Me.Label7.Text = "※岐阜版を共有（リンク追加）※"
        Me.Label7.Visible = False
        '
        'M同意医師Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(965, 592)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Sch_医師ID)
        Me.Controls.Add(Me.DataGridView)
        Me.Controls.Add(Me.Sch_病院名)
        Me.Controls.Add(Me.Sch_フリガナ)
        Me.Controls.Add(Me.Sch_医師名)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StatusStrip)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "M同意医師Dialog"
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

    Friend WithEvents StatusStrip As StatusStrip
    Friend WithEvents ToolStripStatusLabel As ToolStripStatusLabel
    Friend WithEvents Label4 As Label
    Friend WithEvents Sch_フリガナ As TextBox
    Friend WithEvents Sch_医師名 As TextBox
    Friend WithEvents Sch_病院名 As TextBox
    Friend WithEvents DataGridView As DataGridView
    Friend WithEvents Sch_医師ID As TextBox
    Friend WithEvents ToolStrip見出 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents Btn_ESC As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents 医師名 As DataGridViewTextBoxColumn
    Friend WithEvents フリガナ As DataGridViewTextBoxColumn
    Friend WithEvents 病院名 As DataGridViewTextBoxColumn
    Friend WithEvents 医師ID As DataGridViewTextBoxColumn
    Public WithEvents Label12 As Label
    Public WithEvents Label7 As Label
End Class
