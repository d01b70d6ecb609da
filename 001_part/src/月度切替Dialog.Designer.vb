<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 月度切替Dialog
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(月度切替Dialog))
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_処理区分 = New System.Windows.Forms.Label()
        Me.Cmb_月度 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Btn_月度切替 = New System.Windows.Forms.Button()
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
        Me.ToolStrip見出.Size = New System.Drawing.Size(408, 40)
        Me.ToolStrip見出.TabIndex = 62
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(120, 37)
        Me.ToolStripLabel1.Text = "月度切替"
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
        Me.Label1.Location = New System.Drawing.Point(85, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(236, 16)
        Me.Label1.TabIndex = 619
        Me.Label1.Text = "切替する [月度] を選択して下さい"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 299)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(408, 22)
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
        Me.lbl_処理区分.Location = New System.Drawing.Point(54, 109)
        Me.lbl_処理区分.Name = "lbl_処理区分"
        Me.lbl_処理区分.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_処理区分.Size = New System.Drawing.Size(106, 29)
        Me.lbl_処理区分.TabIndex = 622
        Me.lbl_処理区分.Text = "月度"
        Me.lbl_処理区分.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cmb_月度
        '
        Me.Cmb_月度.BackColor = System.Drawing.SystemColors.Window
        Me.Cmb_月度.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmb_月度.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_月度.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_月度.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cmb_月度.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Cmb_月度.Location = New System.Drawing.Point(161, 109)
        Me.Cmb_月度.Name = "Cmb_月度"
        Me.Cmb_月度.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmb_月度.Size = New System.Drawing.Size(194, 29)
        Me.Cmb_月度.TabIndex = 621
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label2.Location = New System.Drawing.Point(57, 241)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(304, 16)
        Me.Label2.TabIndex = 623
        Me.Label2.Text = "現在の月から、前後６ヶ月分が表示されます"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label3.Location = New System.Drawing.Point(53, 263)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(311, 28)
        Me.Label3.TabIndex = 624
        Me.Label3.Text = "更に過去に戻るには、目的の月度が表示されるまで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "古い月度への切替を繰り返します"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_月度切替
        '
        Me.Btn_月度切替.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_月度切替.ForeColor = System.Drawing.Color.DarkGreen
        Me.Btn_月度切替.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_月度切替.Location = New System.Drawing.Point(90, 162)
        Me.Btn_月度切替.Name = "Btn_月度切替"
        Me.Btn_月度切替.Size = New System.Drawing.Size(227, 55)
        Me.Btn_月度切替.TabIndex = 625
        Me.Btn_月度切替.Text = "月度切替"
        Me.Btn_月度切替.UseVisualStyleBackColor = True
        '
        '月度切替Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(408, 321)
        Me.ControlBox = False
        Me.Controls.Add(Me.Btn_月度切替)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_処理区分)
        Me.Controls.Add(Me.Cmb_月度)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "月度切替Dialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "月度切替"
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
    Public WithEvents Cmb_月度 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Btn_月度切替 As Button
End Class
