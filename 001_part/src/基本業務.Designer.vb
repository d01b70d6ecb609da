<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 基本業務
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(基本業務))
        Me.Btn_使用説明書 = New System.Windows.Forms.Button()
        Me.Btn_料金参照 = New System.Windows.Forms.Button()
        Me.Btn_保険者番号 = New System.Windows.Forms.Button()
        Me.Btn_システム復元 = New System.Windows.Forms.Button()
        Me.Btn_余白設定 = New System.Windows.Forms.Button()
        Me.Btn_印刷設定 = New System.Windows.Forms.Button()
        Me.Btn_傷病名 = New System.Windows.Forms.Button()
        Me.Btn_同意医師 = New System.Windows.Forms.Button()
        Me.lbl_見出A = New System.Windows.Forms.Label()
        Me.Btn_戻る = New System.Windows.Forms.Button()
        Me.Btn_機関登録 = New System.Windows.Forms.Button()
        Me.Btn_福祉番号 = New System.Windows.Forms.Button()
        Me.Btn_被保険者証記号 = New System.Windows.Forms.Button()
        Me.Btn_保険者番号後期 = New System.Windows.Forms.Button()
        Me.Btn_患者コピー = New System.Windows.Forms.Button()
        Me.Btn_リモート = New System.Windows.Forms.Button()
        Me.Btn_要加療期間 = New System.Windows.Forms.Button()
        Me.lbl_施術者名 = New System.Windows.Forms.Label()
        Me.Btn_データ削除 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Btn_使用説明書
        '
        Me.Btn_使用説明書.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_使用説明書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_使用説明書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_使用説明書.Location = New System.Drawing.Point(573, 290)
        Me.Btn_使用説明書.Name = "Btn_使用説明書"
        Me.Btn_使用説明書.Size = New System.Drawing.Size(250, 50)
        Me.Btn_使用説明書.TabIndex = 13
        Me.Btn_使用説明書.Text = "使用説明書 (PDF)"
        Me.Btn_使用説明書.UseVisualStyleBackColor = False
        '
        'Btn_料金参照
        '
        Me.Btn_料金参照.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_料金参照.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_料金参照.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_料金参照.Location = New System.Drawing.Point(302, 350)
        Me.Btn_料金参照.Name = "Btn_料金参照"
        Me.Btn_料金参照.Size = New System.Drawing.Size(250, 50)
        Me.Btn_料金参照.TabIndex = 9
        Me.Btn_料金参照.Tag = ""
        Me.Btn_料金参照.Text = "料金参照"
        Me.Btn_料金参照.UseVisualStyleBackColor = False
        '
        'Btn_保険者番号
        '
        Me.Btn_保険者番号.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_保険者番号.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_保険者番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_保険者番号.Location = New System.Drawing.Point(31, 170)
        Me.Btn_保険者番号.Name = "Btn_保険者番号"
        Me.Btn_保険者番号.Size = New System.Drawing.Size(250, 50)
        Me.Btn_保険者番号.TabIndex = 1
        Me.Btn_保険者番号.Text = "保険者番号"
        Me.Btn_保険者番号.UseVisualStyleBackColor = False
        '
        'Btn_システム復元
        '
        Me.Btn_システム復元.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_システム復元.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_システム復元.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_システム復元.Location = New System.Drawing.Point(573, 230)
        Me.Btn_システム復元.Name = "Btn_システム復元"
        Me.Btn_システム復元.Size = New System.Drawing.Size(250, 50)
        Me.Btn_システム復元.TabIndex = 12
        Me.Btn_システム復元.Text = "システム復元"
        Me.Btn_システム復元.UseVisualStyleBackColor = False
        '
        'Btn_余白設定
        '
        Me.Btn_余白設定.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_余白設定.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_余白設定.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_余白設定.Location = New System.Drawing.Point(302, 170)
        Me.Btn_余白設定.Name = "Btn_余白設定"
        Me.Btn_余白設定.Size = New System.Drawing.Size(250, 50)
        Me.Btn_余白設定.TabIndex = 6
        Me.Btn_余白設定.Tag = ""
        Me.Btn_余白設定.Text = "余白" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷設定"
        Me.Btn_余白設定.UseVisualStyleBackColor = False
        '
        'Btn_印刷設定
        '
        Me.Btn_印刷設定.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_印刷設定.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_印刷設定.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_印刷設定.Location = New System.Drawing.Point(302, 110)
        Me.Btn_印刷設定.Name = "Btn_印刷設定"
        Me.Btn_印刷設定.Size = New System.Drawing.Size(250, 50)
        Me.Btn_印刷設定.TabIndex = 5
        Me.Btn_印刷設定.Text = "会長委任・償還払い" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷設定"
        Me.Btn_印刷設定.UseVisualStyleBackColor = False
        '
        'Btn_傷病名
        '
        Me.Btn_傷病名.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_傷病名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_傷病名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_傷病名.Location = New System.Drawing.Point(302, 290)
        Me.Btn_傷病名.Name = "Btn_傷病名"
        Me.Btn_傷病名.Size = New System.Drawing.Size(250, 50)
        Me.Btn_傷病名.TabIndex = 8
        Me.Btn_傷病名.Text = "傷病名"
        Me.Btn_傷病名.UseVisualStyleBackColor = False
        '
        'Btn_同意医師
        '
        Me.Btn_同意医師.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_同意医師.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_同意医師.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_同意医師.Location = New System.Drawing.Point(302, 230)
        Me.Btn_同意医師.Name = "Btn_同意医師"
        Me.Btn_同意医師.Size = New System.Drawing.Size(250, 50)
        Me.Btn_同意医師.TabIndex = 7
        Me.Btn_同意医師.Text = "同意医師"
        Me.Btn_同意医師.UseVisualStyleBackColor = False
        '
        'lbl_見出A
        '
        Me.lbl_見出A.BackColor = System.Drawing.Color.Transparent
        Me.lbl_見出A.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_見出A.ForeColor = System.Drawing.Color.White
        Me.lbl_見出A.Location = New System.Drawing.Point(31, 60)
        Me.lbl_見出A.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_見出A.Name = "lbl_見出A"
        Me.lbl_見出A.Size = New System.Drawing.Size(792, 39)
        Me.lbl_見出A.TabIndex = 127
        Me.lbl_見出A.Text = "基本業務"
        Me.lbl_見出A.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_見出A.UseCompatibleTextRendering = True
        '
        'Btn_戻る
        '
        Me.Btn_戻る.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_戻る.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_戻る.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_戻る.Location = New System.Drawing.Point(31, 470)
        Me.Btn_戻る.Name = "Btn_戻る"
        Me.Btn_戻る.Size = New System.Drawing.Size(792, 50)
        Me.Btn_戻る.TabIndex = 16
        Me.Btn_戻る.Text = "戻　る"
        Me.Btn_戻る.UseVisualStyleBackColor = False
        '
        'Btn_機関登録
        '
        Me.Btn_機関登録.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_機関登録.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_機関登録.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_機関登録.Location = New System.Drawing.Point(31, 110)
        Me.Btn_機関登録.Name = "Btn_機関登録"
        Me.Btn_機関登録.Size = New System.Drawing.Size(250, 50)
        Me.Btn_機関登録.TabIndex = 0
        Me.Btn_機関登録.Text = "機関登録"
        Me.Btn_機関登録.UseVisualStyleBackColor = False
        '
        'Btn_福祉番号
        '
        Me.Btn_福祉番号.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_福祉番号.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_福祉番号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_福祉番号.Location = New System.Drawing.Point(31, 290)
        Me.Btn_福祉番号.Name = "Btn_福祉番号"
        Me.Btn_福祉番号.Size = New System.Drawing.Size(250, 50)
        Me.Btn_福祉番号.TabIndex = 3
        Me.Btn_福祉番号.Text = "福祉番号"
        Me.Btn_福祉番号.UseVisualStyleBackColor = False
        '
        'Btn_被保険者証記号
        '
        Me.Btn_被保険者証記号.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_被保険者証記号.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_被保険者証記号.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_被保険者証記号.Location = New System.Drawing.Point(31, 350)
        Me.Btn_被保険者証記号.Name = "Btn_被保険者証記号"
        Me.Btn_被保険者証記号.Size = New System.Drawing.Size(250, 50)
        Me.Btn_被保険者証記号.TabIndex = 4
        Me.Btn_被保険者証記号.Text = "被保険者証記号"
        Me.Btn_被保険者証記号.UseVisualStyleBackColor = False
        '
        'Btn_保険者番号後期
        '
        Me.Btn_保険者番号後期.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_保険者番号後期.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_保険者番号後期.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_保険者番号後期.Location = New System.Drawing.Point(31, 230)
        Me.Btn_保険者番号後期.Name = "Btn_保険者番号後期"
        Me.Btn_保険者番号後期.Size = New System.Drawing.Size(250, 50)
        Me.Btn_保険者番号後期.TabIndex = 2
        Me.Btn_保険者番号後期.Text = "保険者番号（後期高齢者）"
        Me.Btn_保険者番号後期.UseVisualStyleBackColor = False
        '
        'Btn_患者コピー
        '
        Me.Btn_患者コピー.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_患者コピー.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_患者コピー.ForeColor = System.Drawing.Color.Navy
        Me.Btn_患者コピー.Location = New System.Drawing.Point(573, 110)
        Me.Btn_患者コピー.Name = "Btn_患者コピー"
        Me.Btn_患者コピー.Size = New System.Drawing.Size(250, 50)
        Me.Btn_患者コピー.TabIndex = 10
        Me.Btn_患者コピー.Text = "患者コピー"
        Me.Btn_患者コピー.UseVisualStyleBackColor = False
        '
        'Btn_リモート
        '
        Me.Btn_リモート.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_リモート.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_リモート.ForeColor = System.Drawing.Color.Green
        Me.Btn_リモート.Image = CType(resources.GetObject("Btn_リモート.Image"), System.Drawing.Image)
        Me.Btn_リモート.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_リモート.Location = New System.Drawing.Point(31, 410)
        Me.Btn_リモート.Name = "Btn_リモート"
        Me.Btn_リモート.Size = New System.Drawing.Size(792, 50)
        Me.Btn_リモート.TabIndex = 15
        Me.Btn_リモート.Text = "　　リモートサポートを受ける"
        Me.Btn_リモート.UseVisualStyleBackColor = False
        '
        'Btn_要加療期間
        '
        Me.Btn_要加療期間.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_要加療期間.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_要加療期間.ForeColor = System.Drawing.Color.Navy
        Me.Btn_要加療期間.Location = New System.Drawing.Point(573, 170)
        Me.Btn_要加療期間.Name = "Btn_要加療期間"
        Me.Btn_要加療期間.Size = New System.Drawing.Size(250, 50)
        Me.Btn_要加療期間.TabIndex = 11
        Me.Btn_要加療期間.Text = "要加療期間 確認"
        Me.Btn_要加療期間.UseVisualStyleBackColor = False
        '
        'lbl_施術者名
        '
        Me.lbl_施術者名.BackColor = System.Drawing.Color.Transparent
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術者名.Location = New System.Drawing.Point(251, 4)
        Me.lbl_施術者名.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Size = New System.Drawing.Size(572, 30)
        Me.lbl_施術者名.TabIndex = 128
        Me.lbl_施術者名.Text = "（施術者）"
        Me.lbl_施術者名.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_施術者名.UseCompatibleTextRendering = True
        '
        'Btn_データ削除
        '
        Me.Btn_データ削除.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_データ削除.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_データ削除.ForeColor = System.Drawing.Color.Purple
        Me.Btn_データ削除.Location = New System.Drawing.Point(573, 350)
        Me.Btn_データ削除.Name = "Btn_データ削除"
        Me.Btn_データ削除.Size = New System.Drawing.Size(250, 50)
        Me.Btn_データ削除.TabIndex = 14
        Me.Btn_データ削除.Text = "データ削除"
        Me.Btn_データ削除.UseVisualStyleBackColor = False
        '
        '基本業務
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(854, 561)
        Me.Controls.Add(Me.Btn_データ削除)
        Me.Controls.Add(Me.lbl_施術者名)
        Me.Controls.Add(Me.Btn_要加療期間)
        Me.Controls.Add(Me.Btn_リモート)
        Me.Controls.Add(Me.Btn_患者コピー)
        Me.Controls.Add(Me.Btn_保険者番号後期)
        Me.Controls.Add(Me.Btn_使用説明書)
        Me.Controls.Add(Me.Btn_料金参照)
        Me.Controls.Add(Me.Btn_保険者番号)
        Me.Controls.Add(Me.Btn_システム復元)
        Me.Controls.Add(Me.Btn_余白設定)
        Me.Controls.Add(Me.Btn_印刷設定)
        Me.Controls.Add(Me.Btn_傷病名)
        Me.Controls.Add(Me.Btn_同意医師)
        Me.Controls.Add(Me.lbl_見出A)
        Me.Controls.Add(Me.Btn_戻る)
        Me.Controls.Add(Me.Btn_機関登録)
        Me.Controls.Add(Me.Btn_福祉番号)
        Me.Controls.Add(Me.Btn_被保険者証記号)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "基本業務"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "鍼フォニー"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Btn_使用説明書 As System.Windows.Forms.Button
    Friend WithEvents Btn_料金参照 As System.Windows.Forms.Button
    Friend WithEvents Btn_保険者番号 As System.Windows.Forms.Button
    Friend WithEvents Btn_システム復元 As System.Windows.Forms.Button
    Friend WithEvents Btn_余白設定 As System.Windows.Forms.Button
    Friend WithEvents Btn_印刷設定 As System.Windows.Forms.Button
    Friend WithEvents Btn_傷病名 As System.Windows.Forms.Button
    Friend WithEvents Btn_同意医師 As System.Windows.Forms.Button
    Friend WithEvents lbl_見出A As System.Windows.Forms.Label
    Friend WithEvents Btn_戻る As System.Windows.Forms.Button
    Friend WithEvents Btn_機関登録 As System.Windows.Forms.Button
    Friend WithEvents Btn_福祉番号 As System.Windows.Forms.Button
    Friend WithEvents Btn_被保険者証記号 As System.Windows.Forms.Button
    Friend WithEvents Btn_保険者番号後期 As System.Windows.Forms.Button
    Friend WithEvents Btn_患者コピー As System.Windows.Forms.Button
    Friend WithEvents Btn_リモート As System.Windows.Forms.Button
    Friend WithEvents Btn_要加療期間 As System.Windows.Forms.Button
    Friend WithEvents lbl_施術者名 As System.Windows.Forms.Label
    Friend WithEvents Btn_データ削除 As Button
End Class
