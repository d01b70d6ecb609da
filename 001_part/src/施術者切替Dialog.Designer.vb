<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 施術者切替Dialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(施術者切替Dialog))
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_処理区分 = New System.Windows.Forms.Label()
        Me.Cmb_施術者 = New System.Windows.Forms.ComboBox()
        Me.Btn_施術者切替 = New System.Windows.Forms.Button()
        Me.ToolStrip見出.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SeaGreen
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(454, 40)
        Me.ToolStrip見出.TabIndex = 62
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(147, 37)
        Me.ToolStripLabel1.Text = "施術者切替"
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
        Me.Btn_ESC.Size = New System.Drawing.Size(74, 37)
        Me.Btn_ESC.Text = "戻　る"
        Me.Btn_ESC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Location = New System.Drawing.Point(101, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(252, 16)
        Me.Label1.TabIndex = 619
        Me.Label1.Text = "切替する [施術者] を選択して下さい"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 268)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(454, 22)
        Me.StatusStrip.TabIndex = 620
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'lbl_処理区分
        '
        Me.lbl_処理区分.BackColor = System.Drawing.Color.SeaGreen
        Me.lbl_処理区分.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_処理区分.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_処理区分.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_処理区分.ForeColor = System.Drawing.Color.White
        Me.lbl_処理区分.Location = New System.Drawing.Point(49, 119)
        Me.lbl_処理区分.Name = "lbl_処理区分"
        Me.lbl_処理区分.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_処理区分.Size = New System.Drawing.Size(106, 29)
        Me.lbl_処理区分.TabIndex = 622
        Me.lbl_処理区分.Text = "施術者"
        Me.lbl_処理区分.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cmb_施術者
        '
        Me.Cmb_施術者.BackColor = System.Drawing.SystemColors.Window
        Me.Cmb_施術者.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmb_施術者.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_施術者.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_施術者.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cmb_施術者.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Cmb_施術者.Location = New System.Drawing.Point(156, 119)
        Me.Cmb_施術者.Name = "Cmb_施術者"
        Me.Cmb_施術者.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmb_施術者.Size = New System.Drawing.Size(251, 29)
        Me.Cmb_施術者.TabIndex = 621
        '
        'Btn_施術者切替
        '
        Me.Btn_施術者切替.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_施術者切替.ForeColor = System.Drawing.Color.DarkGreen
        Me.Btn_施術者切替.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_施術者切替.Location = New System.Drawing.Point(112, 180)
        Me.Btn_施術者切替.Name = "Btn_施術者切替"
        Me.Btn_施術者切替.Size = New System.Drawing.Size(227, 55)
        Me.Btn_施術者切替.TabIndex = 625
        Me.Btn_施術者切替.Text = "施術者切替"
        Me.Btn_施術者切替.UseVisualStyleBackColor = True
        '
        '施術者切替Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(454, 290)
        Me.ControlBox = False
        Me.Controls.Add(Me.Btn_施術者切替)
        Me.Controls.Add(Me.lbl_処理区分)
        Me.Controls.Add(Me.Cmb_施術者)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "施術者切替Dialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "施術者切替"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip見出 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents Btn_ESC As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents Label1 As Label
    Friend WithEvents StatusStrip As StatusStrip
    Friend WithEvents ToolStripStatusLabel As ToolStripStatusLabel
    Public WithEvents lbl_処理区分 As Label
    Public WithEvents Cmb_施術者 As ComboBox
    Friend WithEvents Btn_施術者切替 As Button
End Class
