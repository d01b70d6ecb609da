<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class データ削除Dialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(データ削除Dialog))
        Me.Btn_データ削除 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Cmb_削除年 = New System.Windows.Forms.ComboBox()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ToolStrip見出.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Btn_データ削除
        '
        Me.Btn_データ削除.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_データ削除.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Btn_データ削除.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_データ削除.Location = New System.Drawing.Point(164, 273)
        Me.Btn_データ削除.Name = "Btn_データ削除"
        Me.Btn_データ削除.Size = New System.Drawing.Size(264, 55)
        Me.Btn_データ削除.TabIndex = 1
        Me.Btn_データ削除.Text = "データ削除 実行"
        Me.Btn_データ削除.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(136, 180)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 29)
        Me.Label9.TabIndex = 555
        Me.Label9.Text = "削除年"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Cmb_削除年
        '
        Me.Cmb_削除年.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_削除年.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_削除年.FormattingEnabled = True
        Me.Cmb_削除年.Items.AddRange(New Object() {" 5", " 6", " 7", " 8", " 9"})
        Me.Cmb_削除年.Location = New System.Drawing.Point(243, 180)
        Me.Cmb_削除年.Name = "Cmb_削除年"
        Me.Cmb_削除年.Size = New System.Drawing.Size(55, 29)
        Me.Cmb_削除年.TabIndex = 0
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator2})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(584, 40)
        Me.ToolStrip見出.TabIndex = 2
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(278, 37)
        Me.ToolStripLabel1.Text = "鍼フォニー データ削除"
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!)
        Me.Btn_ESC.ForeColor = System.Drawing.Color.White
        Me.Btn_ESC.Image = CType(resources.GetObject("Btn_ESC.Image"), System.Drawing.Image)
        Me.Btn_ESC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ESC.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_ESC.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.Size = New System.Drawing.Size(94, 37)
        Me.Btn_ESC.Text = " 終   了 "
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 357)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(584, 22)
        Me.StatusStrip.TabIndex = 557
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(112, 17)
        Me.ToolStripStatusLabel.Text = "データ削除　起動中..."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(118, 71)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(339, 21)
        Me.Label2.TabIndex = 558
        Me.Label2.Text = "不要となった年度の「患者データ」を削除します。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(60, 102)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(462, 21)
        Me.Label3.TabIndex = 559
        Me.Label3.Text = "※データ削除の前に、バックアップを実行することをお勧めします。"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(302, 184)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 21)
        Me.Label1.TabIndex = 560
        Me.Label1.Text = "年前データを削除する"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(100, 148)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(389, 92)
        Me.Label35.TabIndex = 674
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'データ削除Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 379)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Btn_データ削除)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Cmb_削除年)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Label35)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "データ削除Dialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "データ削除"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Btn_データ削除 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Cmb_削除年 As ComboBox
    Friend WithEvents ToolStrip見出 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents Btn_ESC As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents StatusStrip As StatusStrip
    Friend WithEvents ToolStripStatusLabel As ToolStripStatusLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Public WithEvents Label35 As Label
End Class
