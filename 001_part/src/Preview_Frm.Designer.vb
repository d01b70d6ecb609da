<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Preview_Frm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Preview_Frm))
        Me.CrystalReportViewer = New CrystalDecisions.Windows.Forms.CrystalReportViewer()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Btn_閉じる = New System.Windows.Forms.Button()
        Me.Btn_設定印刷 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'CrystalReportViewer
        '
        Me.CrystalReportViewer.ActiveViewIndex = -1
        Me.CrystalReportViewer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CrystalReportViewer.Cursor = System.Windows.Forms.Cursors.Default
        Me.CrystalReportViewer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CrystalReportViewer.EnableDrillDown = False
        Me.CrystalReportViewer.Location = New System.Drawing.Point(0, 0)
        Me.CrystalReportViewer.Name = "CrystalReportViewer"
        Me.CrystalReportViewer.ShowCloseButton = False
        Me.CrystalReportViewer.ShowCopyButton = False
        Me.CrystalReportViewer.ShowExportButton = False
        Me.CrystalReportViewer.ShowGroupTreeButton = False
        Me.CrystalReportViewer.ShowLogo = False
        Me.CrystalReportViewer.ShowParameterPanelButton = False
        Me.CrystalReportViewer.ShowRefreshButton = False
        Me.CrystalReportViewer.ShowTextSearchButton = False
        Me.CrystalReportViewer.Size = New System.Drawing.Size(898, 458)
        Me.CrystalReportViewer.TabIndex = 0
        Me.CrystalReportViewer.ToolPanelView = CrystalDecisions.Windows.Forms.ToolPanelViewType.None
        '
        'Btn_印刷
        '
        Me.Btn_印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_印刷.Image = CType(resources.GetObject("Btn_印刷.Image"), System.Drawing.Image)
        Me.Btn_印刷.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_印刷.Location = New System.Drawing.Point(473, 3)
        Me.Btn_印刷.Name = "Btn_印刷"
        Me.Btn_印刷.Size = New System.Drawing.Size(137, 46)
        Me.Btn_印刷.TabIndex = 1
        Me.Btn_印刷.Text = "通常プリンタへ" & Global.Microsoft.VisualBasic.ChrW(12288) & vbCrLf & "印刷する" & Global.Microsoft.VisualBasic.ChrW(12288)
        Me.Btn_印刷.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_印刷.UseVisualStyleBackColor = True
        '
        'Btn_閉じる
        '
        Me.Btn_閉じる.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_閉じる.Image = CType(resources.GetObject("Btn_閉じる.Image"), System.Drawing.Image)
        Me.Btn_閉じる.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_閉じる.Location = New System.Drawing.Point(696, 3)
        Me.Btn_閉じる.Name = "Btn_閉じる"
        Me.Btn_閉じる.Size = New System.Drawing.Size(144, 46)
        Me.Btn_閉じる.TabIndex = 2
        Me.Btn_閉じる.Text = "プレビュー画面を " & vbCrLf & "閉じる "
        Me.Btn_閉じる.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_閉じる.UseVisualStyleBackColor = True
        '
        'Btn_設定印刷
        '
        Me.Btn_設定印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_設定印刷.Image = CType(resources.GetObject("Btn_設定印刷.Image"), System.Drawing.Image)
        Me.Btn_設定印刷.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_設定印刷.Location = New System.Drawing.Point(345, 3)
        Me.Btn_設定印刷.Name = "Btn_設定印刷"
        Me.Btn_設定印刷.Size = New System.Drawing.Size(116, 46)
        Me.Btn_設定印刷.TabIndex = 3
        Me.Btn_設定印刷.Text = "プリンタ" & Global.Microsoft.VisualBasic.ChrW(12288) & vbCrLf & "設定・印刷  "
        Me.Btn_設定印刷.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_設定印刷.UseVisualStyleBackColor = True
        '
        'Preview_Frm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(898, 458)
        Me.Controls.Add(Me.Btn_設定印刷)
        Me.Controls.Add(Me.Btn_閉じる)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.CrystalReportViewer)
        Me.Name = "Preview_Frm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "印刷プレビュー"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CrystalReportViewer As CrystalDecisions.Windows.Forms.CrystalReportViewer
    Friend WithEvents Btn_印刷 As Button
    Friend WithEvents Btn_閉じる As Button
    Friend WithEvents Btn_設定印刷 As Button
End Class
