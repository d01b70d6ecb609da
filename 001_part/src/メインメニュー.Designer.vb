<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class メインメニュー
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(メインメニュー))
        Me.Btn_連続印刷 = New System.Windows.Forms.Button()
        Me.Btn_集計表 = New System.Windows.Forms.Button()
        Me.Btn_患者シート入力 = New System.Windows.Forms.Button()
        Me.Btn_システム終了 = New System.Windows.Forms.Button()
        Me.lbl_見出 = New System.Windows.Forms.Label()
        Me.Btn_月次更新 = New System.Windows.Forms.Button()
        Me.Btn_基本業務 = New System.Windows.Forms.Button()
        Me.Btn_月度切替 = New System.Windows.Forms.Button()
        Me.Btn_施術者切替 = New System.Windows.Forms.Button()
        Me.Btn_様式印刷 = New System.Windows.Forms.Button()
        Me.Btn_バックアップ = New System.Windows.Forms.Button()
        Me.lbl_施術者名 = New System.Windows.Forms.Label()
        Me.lbl_Ver番号 = New System.Windows.Forms.Label()
        Me.Btn_期限切れリスト = New System.Windows.Forms.Button()
        Me.Btn_施術カレンダ = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_日計表 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Btn_連続印刷
        '
        Me.Btn_連続印刷.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_連続印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_連続印刷.ForeColor = System.Drawing.Color.Blue
        Me.Btn_連続印刷.Location = New System.Drawing.Point(30, 290)
        Me.Btn_連続印刷.Name = "Btn_連続印刷"
        Me.Btn_連続印刷.Size = New System.Drawing.Size(250, 50)
        Me.Btn_連続印刷.TabIndex = 3
        Me.Btn_連続印刷.Text = "印刷（連続・個別）"
        Me.Btn_連続印刷.UseVisualStyleBackColor = False
        '
        'Btn_集計表
        '
        Me.Btn_集計表.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_集計表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_集計表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_集計表.Location = New System.Drawing.Point(30, 350)
        Me.Btn_集計表.Name = "Btn_集計表"
        Me.Btn_集計表.Size = New System.Drawing.Size(250, 50)
        Me.Btn_集計表.TabIndex = 4
        Me.Btn_集計表.Text = "集計表"
        Me.Btn_集計表.UseVisualStyleBackColor = False
        '
        'Btn_患者シート入力
        '
        Me.Btn_患者シート入力.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_患者シート入力.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_患者シート入力.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_患者シート入力.Location = New System.Drawing.Point(30, 110)
        Me.Btn_患者シート入力.Name = "Btn_患者シート入力"
        Me.Btn_患者シート入力.Size = New System.Drawing.Size(521, 50)
        Me.Btn_患者シート入力.TabIndex = 0
        Me.Btn_患者シート入力.Text = "患者シート 入力"
        Me.Btn_患者シート入力.UseVisualStyleBackColor = False
        '
        'Btn_システム終了
        '
        Me.Btn_システム終了.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_システム終了.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_システム終了.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_システム終了.Location = New System.Drawing.Point(30, 530)
        Me.Btn_システム終了.Name = "Btn_システム終了"
        Me.Btn_システム終了.Size = New System.Drawing.Size(521, 50)
        Me.Btn_システム終了.TabIndex = 12
        Me.Btn_システム終了.Text = "システム終了"
        Me.Btn_システム終了.UseVisualStyleBackColor = False
        '
        'lbl_見出
        '
        Me.lbl_見出.BackColor = System.Drawing.Color.Transparent
        Me.lbl_見出.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 28.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_見出.ForeColor = System.Drawing.Color.White
        Me.lbl_見出.Location = New System.Drawing.Point(21, 60)
        Me.lbl_見出.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_見出.Name = "lbl_見出"
        Me.lbl_見出.Size = New System.Drawing.Size(538, 39)
        Me.lbl_見出.TabIndex = 106
        Me.lbl_見出.Text = "鍼フォニー [平成88年 88月度]"
        Me.lbl_見出.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_見出.UseCompatibleTextRendering = True
        '
        'Btn_月次更新
        '
        Me.Btn_月次更新.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_月次更新.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_月次更新.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_月次更新.Location = New System.Drawing.Point(30, 470)
        Me.Btn_月次更新.Name = "Btn_月次更新"
        Me.Btn_月次更新.Size = New System.Drawing.Size(250, 50)
        Me.Btn_月次更新.TabIndex = 6
        Me.Btn_月次更新.Text = "月次更新 "
        Me.Btn_月次更新.UseVisualStyleBackColor = False
        '
        'Btn_基本業務
        '
        Me.Btn_基本業務.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_基本業務.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_基本業務.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_基本業務.Location = New System.Drawing.Point(301, 170)
        Me.Btn_基本業務.Name = "Btn_基本業務"
        Me.Btn_基本業務.Size = New System.Drawing.Size(250, 50)
        Me.Btn_基本業務.TabIndex = 7
        Me.Btn_基本業務.Text = "基本業務..."
        Me.Btn_基本業務.UseVisualStyleBackColor = False
        '
        'Btn_月度切替
        '
        Me.Btn_月度切替.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_月度切替.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_月度切替.ForeColor = System.Drawing.Color.DarkGreen
        Me.Btn_月度切替.Location = New System.Drawing.Point(301, 230)
        Me.Btn_月度切替.Name = "Btn_月度切替"
        Me.Btn_月度切替.Size = New System.Drawing.Size(250, 50)
        Me.Btn_月度切替.TabIndex = 8
        Me.Btn_月度切替.Text = "月度 切替"
        Me.Btn_月度切替.UseVisualStyleBackColor = False
        '
        'Btn_施術者切替
        '
        Me.Btn_施術者切替.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_施術者切替.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_施術者切替.ForeColor = System.Drawing.Color.DarkGreen
        Me.Btn_施術者切替.Location = New System.Drawing.Point(301, 290)
        Me.Btn_施術者切替.Name = "Btn_施術者切替"
        Me.Btn_施術者切替.Size = New System.Drawing.Size(250, 50)
        Me.Btn_施術者切替.TabIndex = 9
        Me.Btn_施術者切替.Text = "施術者 切替"
        Me.Btn_施術者切替.UseVisualStyleBackColor = False
        '
        'Btn_様式印刷
        '
        Me.Btn_様式印刷.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_様式印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_様式印刷.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_様式印刷.Location = New System.Drawing.Point(301, 350)
        Me.Btn_様式印刷.Name = "Btn_様式印刷"
        Me.Btn_様式印刷.Size = New System.Drawing.Size(250, 50)
        Me.Btn_様式印刷.TabIndex = 10
        Me.Btn_様式印刷.Text = "様式印刷"
        Me.Btn_様式印刷.UseVisualStyleBackColor = False
        '
        'Btn_バックアップ
        '
        Me.Btn_バックアップ.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_バックアップ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_バックアップ.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Btn_バックアップ.Location = New System.Drawing.Point(301, 470)
        Me.Btn_バックアップ.Name = "Btn_バックアップ"
        Me.Btn_バックアップ.Size = New System.Drawing.Size(250, 50)
        Me.Btn_バックアップ.TabIndex = 11
        Me.Btn_バックアップ.Text = "バックアップ"
        Me.Btn_バックアップ.UseVisualStyleBackColor = False
        '
        'lbl_施術者名
        '
        Me.lbl_施術者名.BackColor = System.Drawing.Color.Transparent
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者名.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術者名.Location = New System.Drawing.Point(10, 4)
        Me.lbl_施術者名.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Size = New System.Drawing.Size(572, 30)
        Me.lbl_施術者名.TabIndex = 112
        Me.lbl_施術者名.Text = "（施術者）施術　太郎"
        Me.lbl_施術者名.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_施術者名.UseCompatibleTextRendering = True
        '
        'lbl_Ver番号
        '
        Me.lbl_Ver番号.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Ver番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Ver番号.ForeColor = System.Drawing.Color.White
        Me.lbl_Ver番号.Location = New System.Drawing.Point(351, 609)
        Me.lbl_Ver番号.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_Ver番号.Name = "lbl_Ver番号"
        Me.lbl_Ver番号.Size = New System.Drawing.Size(200, 21)
        Me.lbl_Ver番号.TabIndex = 113
        Me.lbl_Ver番号.Text = "Ver.000000"
        Me.lbl_Ver番号.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_Ver番号.UseCompatibleTextRendering = True
        '
        'Btn_期限切れリスト
        '
        Me.Btn_期限切れリスト.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_期限切れリスト.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_期限切れリスト.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_期限切れリスト.Location = New System.Drawing.Point(30, 410)
        Me.Btn_期限切れリスト.Name = "Btn_期限切れリスト"
        Me.Btn_期限切れリスト.Size = New System.Drawing.Size(250, 50)
        Me.Btn_期限切れリスト.TabIndex = 5
        Me.Btn_期限切れリスト.Text = "要加療期間期限切れリスト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "満65,70,75歳到達者リスト"
        Me.Btn_期限切れリスト.UseVisualStyleBackColor = False
        '
        'Btn_施術カレンダ
        '
        Me.Btn_施術カレンダ.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_施術カレンダ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_施術カレンダ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術カレンダ.Location = New System.Drawing.Point(30, 170)
        Me.Btn_施術カレンダ.Name = "Btn_施術カレンダ"
        Me.Btn_施術カレンダ.Size = New System.Drawing.Size(250, 50)
        Me.Btn_施術カレンダ.TabIndex = 1
        Me.Btn_施術カレンダ.Text = "施術カレンダー 入力"
        Me.Btn_施術カレンダ.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(364, 586)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 21)
        Me.Label1.TabIndex = 115
        Me.Label1.Text = "エグザンプル商会"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Btn_日計表
        '
        Me.Btn_日計表.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_日計表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_日計表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_日計表.Location = New System.Drawing.Point(30, 230)
        Me.Btn_日計表.Name = "Btn_日計表"
        Me.Btn_日計表.Size = New System.Drawing.Size(250, 50)
        Me.Btn_日計表.TabIndex = 2
        Me.Btn_日計表.Text = "日計表 入力"
        Me.Btn_日計表.UseVisualStyleBackColor = False
        '
        'メインメニュー
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(587, 637)
        Me.Controls.Add(Me.Btn_日計表)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_施術カレンダ)
        Me.Controls.Add(Me.Btn_期限切れリスト)
        Me.Controls.Add(Me.lbl_Ver番号)
        Me.Controls.Add(Me.Btn_バックアップ)
        Me.Controls.Add(Me.Btn_様式印刷)
        Me.Controls.Add(Me.Btn_施術者切替)
        Me.Controls.Add(Me.Btn_月度切替)
        Me.Controls.Add(Me.Btn_基本業務)
        Me.Controls.Add(Me.Btn_月次更新)
        Me.Controls.Add(Me.lbl_見出)
        Me.Controls.Add(Me.Btn_システム終了)
        Me.Controls.Add(Me.Btn_患者シート入力)
        Me.Controls.Add(Me.Btn_連続印刷)
        Me.Controls.Add(Me.Btn_集計表)
        Me.Controls.Add(Me.lbl_施術者名)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "メインメニュー"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "鍼フォニー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Btn_患者シート入力 As Button
    Friend WithEvents Btn_連続印刷 As Button
    Friend WithEvents Btn_集計表 As Button
    Friend WithEvents Btn_システム終了 As Button
    Friend WithEvents lbl_見出 As Label
    Friend WithEvents Btn_月次更新 As Button
    Friend WithEvents Btn_基本業務 As Button
    Friend WithEvents Btn_月度切替 As Button
    Friend WithEvents Btn_施術者切替 As Button
    Friend WithEvents Btn_様式印刷 As Button
    Friend WithEvents Btn_バックアップ As Button
    Friend WithEvents lbl_施術者名 As Label
    Friend WithEvents lbl_Ver番号 As Label
    Friend WithEvents Btn_期限切れリスト As Button
    Friend WithEvents Btn_施術カレンダ As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Btn_日計表 As Button
End Class
