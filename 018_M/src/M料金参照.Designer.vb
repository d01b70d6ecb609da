<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class M料金参照
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.Tab_鍼灸 = New System.Windows.Forms.TabPage()
        Me.Tab_マッサージ = New System.Windows.Forms.TabPage()
        Me.Tab_往療 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_H施術0 = New System.Windows.Forms.TextBox()
        Me.txt_H施術1 = New System.Windows.Forms.TextBox()
        Me.txt_H施術2 = New System.Windows.Forms.TextBox()
        Me.txt_H施術3 = New System.Windows.Forms.TextBox()
        Me.txt_H施術4 = New System.Windows.Forms.TextBox()
        Me.txt_H施術5 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_H施術6 = New System.Windows.Forms.TextBox()
        Me.txt_H施術7 = New System.Windows.Forms.TextBox()
        Me.txt_H施術8 = New System.Windows.Forms.TextBox()
        Me.txt_H施術9 = New System.Windows.Forms.TextBox()
        Me.txt_H施術10 = New System.Windows.Forms.TextBox()
        Me.txt_H施術11 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_H施術12 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_H労施術0 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術1 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術2 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術3 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術4 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術5 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_H労施術6 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術7 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術8 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術9 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術10 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術11 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txt_H労施術12 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txt_M施術0 = New System.Windows.Forms.TextBox()
        Me.txt_M施術1 = New System.Windows.Forms.TextBox()
        Me.txt_M施術2 = New System.Windows.Forms.TextBox()
        Me.txt_M施術3 = New System.Windows.Forms.TextBox()
        Me.txt_M施術4 = New System.Windows.Forms.TextBox()
        Me.txt_M施術5 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txt_M施術6 = New System.Windows.Forms.TextBox()
        Me.txt_M施術7 = New System.Windows.Forms.TextBox()
        Me.txt_M施術8 = New System.Windows.Forms.TextBox()
        Me.txt_M施術9 = New System.Windows.Forms.TextBox()
        Me.txt_M施術10 = New System.Windows.Forms.TextBox()
        Me.txt_M施術11 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt_M施術12 = New System.Windows.Forms.TextBox()
        Me.txt_M施術13 = New System.Windows.Forms.TextBox()
        Me.txt_M施術14 = New System.Windows.Forms.TextBox()
        Me.txt_M施術15 = New System.Windows.Forms.TextBox()
        Me.txt_M施術16 = New System.Windows.Forms.TextBox()
        Me.txt_M施術17 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txt_M施術18 = New System.Windows.Forms.TextBox()
        Me.txt_M施術19 = New System.Windows.Forms.TextBox()
        Me.txt_M施術20 = New System.Windows.Forms.TextBox()
        Me.txt_M施術21 = New System.Windows.Forms.TextBox()
        Me.txt_M施術22 = New System.Windows.Forms.TextBox()
        Me.txt_M施術23 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_M施術24 = New System.Windows.Forms.TextBox()
        Me.txt_M施術25 = New System.Windows.Forms.TextBox()
        Me.txt_M施術26 = New System.Windows.Forms.TextBox()
        Me.txt_M施術27 = New System.Windows.Forms.TextBox()
        Me.txt_M施術28 = New System.Windows.Forms.TextBox()
        Me.txt_M施術29 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt_M施術30 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txt_M施術31 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txt_M施術32 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txt_M労施術0 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術1 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術2 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術3 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術4 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術5 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txt_M労施術6 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術7 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術8 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術9 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術10 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術11 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txt_M労施術12 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術13 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術14 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術15 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術16 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術17 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txt_M労施術18 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術19 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術20 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術21 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術22 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術23 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txt_M労施術24 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術25 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術26 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術27 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術28 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術29 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txt_M労施術30 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txt_M労施術31 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txt_M労施術32 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.lbl_開始0 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lbl_終了0 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txt_往療0 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.lbl_開始1 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.lbl_終了1 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txt_往療1 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txt_往療2 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.lbl_労開始0 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.lbl_労終了0 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txt_労往療0 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.lbl_労開始1 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.lbl_労終了1 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txt_労往療1 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.txt_労往療2 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.txt_交付料 = New System.Windows.Forms.TextBox()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.comb_端数日 = New System.Windows.Forms.ComboBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.comb_端数月 = New System.Windows.Forms.ComboBox()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.Tab_鍼灸.SuspendLayout()
        Me.Tab_マッサージ.SuspendLayout()
        Me.Tab_往療.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 619)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1004, 23)
        Me.StatusStrip.TabIndex = 90
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(104, 18)
        Me.StatusBarLabel.Text = "料金参照　起動中..."
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.ToolStripSeparator2})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 91
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(150, 37)
        Me.ToolStripLabel1.Text = "料 金 参 照"
        '
        'lbl_当月度
        '
        Me.lbl_当月度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_当月度.ForeColor = System.Drawing.Color.White
        Me.lbl_当月度.Name = "lbl_当月度"
        Me.lbl_当月度.Size = New System.Drawing.Size(128, 37)
        Me.lbl_当月度.Text = "[ 88月度 ]"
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
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.Tab_鍼灸)
        Me.TabControl.Controls.Add(Me.Tab_マッサージ)
        Me.TabControl.Controls.Add(Me.Tab_往療)
        Me.TabControl.Location = New System.Drawing.Point(12, 48)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(980, 500)
        Me.TabControl.TabIndex = 0
        '
        'Tab_鍼灸
        '
        Me.Tab_鍼灸.Controls.Add(Me.Label1)
        Me.Tab_鍼灸.Controls.Add(Me.Label2)
        Me.Tab_鍼灸.Controls.Add(Me.Label3)
        Me.Tab_鍼灸.Controls.Add(Me.Label4)
        Me.Tab_鍼灸.Controls.Add(Me.Label5)
        Me.Tab_鍼灸.Controls.Add(Me.Label6)
        Me.Tab_鍼灸.Controls.Add(Me.Label7)
        Me.Tab_鍼灸.Controls.Add(Me.Label8)
        Me.Tab_鍼灸.Controls.Add(Me.Label9)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術0)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術1)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術2)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術3)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術4)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術5)
        Me.Tab_鍼灸.Controls.Add(Me.Label10)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術6)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術7)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術8)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術9)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術10)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術11)
        Me.Tab_鍼灸.Controls.Add(Me.Label11)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術12)
        Me.Tab_鍼灸.Controls.Add(Me.Label12)
        Me.Tab_鍼灸.Controls.Add(Me.Label13)
        Me.Tab_鍼灸.Controls.Add(Me.Label14)
        Me.Tab_鍼灸.Controls.Add(Me.Label15)
        Me.Tab_鍼灸.Controls.Add(Me.Label16)
        Me.Tab_鍼灸.Controls.Add(Me.Label17)
        Me.Tab_鍼灸.Controls.Add(Me.Label18)
        Me.Tab_鍼灸.Controls.Add(Me.Label19)
        Me.Tab_鍼灸.Controls.Add(Me.Label20)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術0)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術1)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術2)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術3)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術4)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術5)
        Me.Tab_鍼灸.Controls.Add(Me.Label22)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術6)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術7)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術8)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術9)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術10)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術11)
        Me.Tab_鍼灸.Controls.Add(Me.Label23)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術12)
        Me.Tab_鍼灸.Controls.Add(Me.Label24)
        Me.Tab_鍼灸.Location = New System.Drawing.Point(4, 26)
        Me.Tab_鍼灸.Name = "Tab_鍼灸"
        Me.Tab_鍼灸.Size = New System.Drawing.Size(972, 470)
        Me.Tab_鍼灸.TabIndex = 0
        Me.Tab_鍼灸.Text = "鍼灸"
        Me.Tab_鍼灸.UseVisualStyleBackColor = True
        '
        'Tab_マッサージ
        '
        Me.Tab_マッサージ.Controls.Add(Me.Label25)
        Me.Tab_マッサージ.Controls.Add(Me.Label26)
        Me.Tab_マッサージ.Controls.Add(Me.Label27)
        Me.Tab_マッサージ.Controls.Add(Me.Label28)
        Me.Tab_マッサージ.Controls.Add(Me.Label29)
        Me.Tab_マッサージ.Controls.Add(Me.Label30)
        Me.Tab_マッサージ.Controls.Add(Me.Label31)
        Me.Tab_マッサージ.Controls.Add(Me.Label32)
        Me.Tab_マッサージ.Controls.Add(Me.Label33)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術0)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術1)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術2)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術3)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術4)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術5)
        Me.Tab_マッサージ.Controls.Add(Me.Label34)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術6)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術7)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術8)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術9)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術10)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術11)
        Me.Tab_マッサージ.Controls.Add(Me.Label35)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術12)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術13)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術14)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術15)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術16)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術17)
        Me.Tab_マッサージ.Controls.Add(Me.Label36)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術18)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術19)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術20)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術21)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術22)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術23)
        Me.Tab_マッサージ.Controls.Add(Me.Label37)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術24)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術25)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術26)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術27)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術28)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術29)
        Me.Tab_マッサージ.Controls.Add(Me.Label38)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術30)
        Me.Tab_マッサージ.Controls.Add(Me.Label39)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術31)
        Me.Tab_マッサージ.Controls.Add(Me.Label40)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術32)
        Me.Tab_マッサージ.Controls.Add(Me.Label41)
        Me.Tab_マッサージ.Controls.Add(Me.Label42)
        Me.Tab_マッサージ.Controls.Add(Me.Label43)
        Me.Tab_マッサージ.Controls.Add(Me.Label44)
        Me.Tab_マッサージ.Controls.Add(Me.Label45)
        Me.Tab_マッサージ.Controls.Add(Me.Label46)
        Me.Tab_マッサージ.Controls.Add(Me.Label47)
        Me.Tab_マッサージ.Controls.Add(Me.Label48)
        Me.Tab_マッサージ.Controls.Add(Me.Label49)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術0)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術1)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術2)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術3)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術4)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術5)
        Me.Tab_マッサージ.Controls.Add(Me.Label50)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術6)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術7)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術8)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術9)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術10)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術11)
        Me.Tab_マッサージ.Controls.Add(Me.Label51)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術12)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術13)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術14)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術15)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術16)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術17)
        Me.Tab_マッサージ.Controls.Add(Me.Label52)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術18)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術19)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術20)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術21)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術22)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術23)
        Me.Tab_マッサージ.Controls.Add(Me.Label53)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術24)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術25)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術26)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術27)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術28)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術29)
        Me.Tab_マッサージ.Controls.Add(Me.Label54)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術30)
        Me.Tab_マッサージ.Controls.Add(Me.Label55)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術31)
        Me.Tab_マッサージ.Controls.Add(Me.Label56)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術32)
        Me.Tab_マッサージ.Controls.Add(Me.Label58)
        Me.Tab_マッサージ.Location = New System.Drawing.Point(4, 26)
        Me.Tab_マッサージ.Name = "Tab_マッサージ"
        Me.Tab_マッサージ.Size = New System.Drawing.Size(972, 470)
        Me.Tab_マッサージ.TabIndex = 1
        Me.Tab_マッサージ.Text = "マッサージ"
        Me.Tab_マッサージ.UseVisualStyleBackColor = True
        '
        'Tab_往療
        '
        Me.Tab_往療.Controls.Add(Me.Label59)
        Me.Tab_往療.Controls.Add(Me.Label60)
        Me.Tab_往療.Controls.Add(Me.Label61)
        Me.Tab_往療.Controls.Add(Me.Label62)
        Me.Tab_往療.Controls.Add(Me.lbl_開始0)
        Me.Tab_往療.Controls.Add(Me.Label63)
        Me.Tab_往療.Controls.Add(Me.lbl_終了0)
        Me.Tab_往療.Controls.Add(Me.Label64)
        Me.Tab_往療.Controls.Add(Me.txt_往療0)
        Me.Tab_往療.Controls.Add(Me.Label65)
        Me.Tab_往療.Controls.Add(Me.lbl_開始1)
        Me.Tab_往療.Controls.Add(Me.Label66)
        Me.Tab_往療.Controls.Add(Me.lbl_終了1)
        Me.Tab_往療.Controls.Add(Me.Label67)
        Me.Tab_往療.Controls.Add(Me.txt_往療1)
        Me.Tab_往療.Controls.Add(Me.Label68)
        Me.Tab_往療.Controls.Add(Me.Label69)
        Me.Tab_往療.Controls.Add(Me.txt_往療2)
        Me.Tab_往療.Controls.Add(Me.Label70)
        Me.Tab_往療.Controls.Add(Me.Label71)
        Me.Tab_往療.Controls.Add(Me.Label72)
        Me.Tab_往療.Controls.Add(Me.Label73)
        Me.Tab_往療.Controls.Add(Me.Label74)
        Me.Tab_往療.Controls.Add(Me.lbl_労開始0)
        Me.Tab_往療.Controls.Add(Me.Label75)
        Me.Tab_往療.Controls.Add(Me.lbl_労終了0)
        Me.Tab_往療.Controls.Add(Me.Label76)
        Me.Tab_往療.Controls.Add(Me.txt_労往療0)
        Me.Tab_往療.Controls.Add(Me.Label77)
        Me.Tab_往療.Controls.Add(Me.lbl_労開始1)
        Me.Tab_往療.Controls.Add(Me.Label78)
        Me.Tab_往療.Controls.Add(Me.lbl_労終了1)
        Me.Tab_往療.Controls.Add(Me.Label79)
        Me.Tab_往療.Controls.Add(Me.txt_労往療1)
        Me.Tab_往療.Controls.Add(Me.Label80)
        Me.Tab_往療.Controls.Add(Me.Label81)
        Me.Tab_往療.Controls.Add(Me.txt_労往療2)
        Me.Tab_往療.Controls.Add(Me.Label139)
        Me.Tab_往療.Controls.Add(Me.Label145)
        Me.Tab_往療.Location = New System.Drawing.Point(4, 26)
        Me.Tab_往療.Name = "Tab_往療"
        Me.Tab_往療.Size = New System.Drawing.Size(972, 470)
        Me.Tab_往療.TabIndex = 2
        Me.Tab_往療.Text = "往療"
        Me.Tab_往療.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 23)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "【一般】"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "術数"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(130, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 23)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "初回料金"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(245, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 23)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "通所"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(360, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 23)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "訪問1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(475, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 23)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "訪問2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(590, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 23)
        Me.Label7.TabIndex = 106
        Me.Label7.Text = "訪問3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(705, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 23)
        Me.Label8.TabIndex = 107
        Me.Label8.Text = "訪問4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(20, 68)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 108
        Me.Label9.Text = "1術"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_H施術0
        '
        Me.txt_H施術0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術0.Location = New System.Drawing.Point(130, 68)
        Me.txt_H施術0.MaxLength = 7
        Me.txt_H施術0.Name = "txt_H施術0"
        Me.txt_H施術0.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術0.TabIndex = 109
        Me.txt_H施術0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術1
        '
        Me.txt_H施術1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術1.Location = New System.Drawing.Point(245, 68)
        Me.txt_H施術1.MaxLength = 7
        Me.txt_H施術1.Name = "txt_H施術1"
        Me.txt_H施術1.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術1.TabIndex = 110
        Me.txt_H施術1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術2
        '
        Me.txt_H施術2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術2.Location = New System.Drawing.Point(360, 68)
        Me.txt_H施術2.MaxLength = 7
        Me.txt_H施術2.Name = "txt_H施術2"
        Me.txt_H施術2.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術2.TabIndex = 111
        Me.txt_H施術2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術3
        '
        Me.txt_H施術3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術3.Location = New System.Drawing.Point(475, 68)
        Me.txt_H施術3.MaxLength = 7
        Me.txt_H施術3.Name = "txt_H施術3"
        Me.txt_H施術3.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術3.TabIndex = 112
        Me.txt_H施術3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術4
        '
        Me.txt_H施術4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術4.Location = New System.Drawing.Point(590, 68)
        Me.txt_H施術4.MaxLength = 7
        Me.txt_H施術4.Name = "txt_H施術4"
        Me.txt_H施術4.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術4.TabIndex = 113
        Me.txt_H施術4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術5
        '
        Me.txt_H施術5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術5.Location = New System.Drawing.Point(705, 68)
        Me.txt_H施術5.MaxLength = 7
        Me.txt_H施術5.Name = "txt_H施術5"
        Me.txt_H施術5.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術5.TabIndex = 114
        Me.txt_H施術5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(20, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 115
        Me.Label10.Text = "2術"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_H施術6
        '
        Me.txt_H施術6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術6.Location = New System.Drawing.Point(130, 98)
        Me.txt_H施術6.MaxLength = 7
        Me.txt_H施術6.Name = "txt_H施術6"
        Me.txt_H施術6.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術6.TabIndex = 116
        Me.txt_H施術6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術7
        '
        Me.txt_H施術7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術7.Location = New System.Drawing.Point(245, 98)
        Me.txt_H施術7.MaxLength = 7
        Me.txt_H施術7.Name = "txt_H施術7"
        Me.txt_H施術7.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術7.TabIndex = 117
        Me.txt_H施術7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術8
        '
        Me.txt_H施術8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術8.Location = New System.Drawing.Point(360, 98)
        Me.txt_H施術8.MaxLength = 7
        Me.txt_H施術8.Name = "txt_H施術8"
        Me.txt_H施術8.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術8.TabIndex = 118
        Me.txt_H施術8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術9
        '
        Me.txt_H施術9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術9.Location = New System.Drawing.Point(475, 98)
        Me.txt_H施術9.MaxLength = 7
        Me.txt_H施術9.Name = "txt_H施術9"
        Me.txt_H施術9.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術9.TabIndex = 119
        Me.txt_H施術9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術10
        '
        Me.txt_H施術10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術10.Location = New System.Drawing.Point(590, 98)
        Me.txt_H施術10.MaxLength = 7
        Me.txt_H施術10.Name = "txt_H施術10"
        Me.txt_H施術10.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術10.TabIndex = 120
        Me.txt_H施術10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術11
        '
        Me.txt_H施術11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術11.Location = New System.Drawing.Point(705, 98)
        Me.txt_H施術11.MaxLength = 7
        Me.txt_H施術11.Name = "txt_H施術11"
        Me.txt_H施術11.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術11.TabIndex = 121
        Me.txt_H施術11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(20, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 122
        Me.Label11.Text = "電療料金"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_H施術12
        '
        Me.txt_H施術12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術12.Location = New System.Drawing.Point(130, 128)
        Me.txt_H施術12.MaxLength = 7
        Me.txt_H施術12.Name = "txt_H施術12"
        Me.txt_H施術12.Size = New System.Drawing.Size(105, 23)
        Me.txt_H施術12.TabIndex = 123
        Me.txt_H施術12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(20, 215)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(200, 23)
        Me.Label12.TabIndex = 124
        Me.Label12.Text = "【労災】"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(20, 245)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 23)
        Me.Label13.TabIndex = 125
        Me.Label13.Text = "術数"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(130, 245)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 23)
        Me.Label14.TabIndex = 126
        Me.Label14.Text = "初回料金"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(245, 245)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 23)
        Me.Label15.TabIndex = 127
        Me.Label15.Text = "通所"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(360, 245)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(105, 23)
        Me.Label16.TabIndex = 128
        Me.Label16.Text = "訪問1"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(475, 245)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 23)
        Me.Label17.TabIndex = 129
        Me.Label17.Text = "訪問2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(590, 245)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 23)
        Me.Label18.TabIndex = 130
        Me.Label18.Text = "訪問3"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(705, 245)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(105, 23)
        Me.Label19.TabIndex = 131
        Me.Label19.Text = "訪問4"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(20, 273)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 23)
        Me.Label20.TabIndex = 132
        Me.Label20.Text = "1術"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_H労施術0
        '
        Me.txt_H労施術0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術0.Location = New System.Drawing.Point(130, 273)
        Me.txt_H労施術0.MaxLength = 7
        Me.txt_H労施術0.Name = "txt_H労施術0"
        Me.txt_H労施術0.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術0.TabIndex = 133
        Me.txt_H労施術0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術1
        '
        Me.txt_H労施術1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術1.Location = New System.Drawing.Point(245, 273)
        Me.txt_H労施術1.MaxLength = 7
        Me.txt_H労施術1.Name = "txt_H労施術1"
        Me.txt_H労施術1.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術1.TabIndex = 134
        Me.txt_H労施術1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術2
        '
        Me.txt_H労施術2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術2.Location = New System.Drawing.Point(360, 273)
        Me.txt_H労施術2.MaxLength = 7
        Me.txt_H労施術2.Name = "txt_H労施術2"
        Me.txt_H労施術2.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術2.TabIndex = 135
        Me.txt_H労施術2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術3
        '
        Me.txt_H労施術3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術3.Location = New System.Drawing.Point(475, 273)
        Me.txt_H労施術3.MaxLength = 7
        Me.txt_H労施術3.Name = "txt_H労施術3"
        Me.txt_H労施術3.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術3.TabIndex = 136
        Me.txt_H労施術3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術4
        '
        Me.txt_H労施術4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術4.Location = New System.Drawing.Point(590, 273)
        Me.txt_H労施術4.MaxLength = 7
        Me.txt_H労施術4.Name = "txt_H労施術4"
        Me.txt_H労施術4.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術4.TabIndex = 137
        Me.txt_H労施術4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術5
        '
        Me.txt_H労施術5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術5.Location = New System.Drawing.Point(705, 273)
        Me.txt_H労施術5.MaxLength = 7
        Me.txt_H労施術5.Name = "txt_H労施術5"
        Me.txt_H労施術5.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術5.TabIndex = 138
        Me.txt_H労施術5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(20, 303)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 23)
        Me.Label22.TabIndex = 139
        Me.Label22.Text = "2術"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_H労施術6
        '
        Me.txt_H労施術6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術6.Location = New System.Drawing.Point(130, 303)
        Me.txt_H労施術6.MaxLength = 7
        Me.txt_H労施術6.Name = "txt_H労施術6"
        Me.txt_H労施術6.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術6.TabIndex = 140
        Me.txt_H労施術6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術7
        '
        Me.txt_H労施術7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術7.Location = New System.Drawing.Point(245, 303)
        Me.txt_H労施術7.MaxLength = 7
        Me.txt_H労施術7.Name = "txt_H労施術7"
        Me.txt_H労施術7.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術7.TabIndex = 141
        Me.txt_H労施術7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術8
        '
        Me.txt_H労施術8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術8.Location = New System.Drawing.Point(360, 303)
        Me.txt_H労施術8.MaxLength = 7
        Me.txt_H労施術8.Name = "txt_H労施術8"
        Me.txt_H労施術8.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術8.TabIndex = 142
        Me.txt_H労施術8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術9
        '
        Me.txt_H労施術9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術9.Location = New System.Drawing.Point(475, 303)
        Me.txt_H労施術9.MaxLength = 7
        Me.txt_H労施術9.Name = "txt_H労施術9"
        Me.txt_H労施術9.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術9.TabIndex = 143
        Me.txt_H労施術9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術10
        '
        Me.txt_H労施術10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術10.Location = New System.Drawing.Point(590, 303)
        Me.txt_H労施術10.MaxLength = 7
        Me.txt_H労施術10.Name = "txt_H労施術10"
        Me.txt_H労施術10.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術10.TabIndex = 144
        Me.txt_H労施術10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術11
        '
        Me.txt_H労施術11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術11.Location = New System.Drawing.Point(705, 303)
        Me.txt_H労施術11.MaxLength = 7
        Me.txt_H労施術11.Name = "txt_H労施術11"
        Me.txt_H労施術11.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術11.TabIndex = 145
        Me.txt_H労施術11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(20, 333)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 23)
        Me.Label23.TabIndex = 146
        Me.Label23.Text = "電療料金"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_H労施術12
        '
        Me.txt_H労施術12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術12.Location = New System.Drawing.Point(130, 333)
        Me.txt_H労施術12.MaxLength = 7
        Me.txt_H労施術12.Name = "txt_H労施術12"
        Me.txt_H労施術12.Size = New System.Drawing.Size(105, 23)
        Me.txt_H労施術12.TabIndex = 147
        Me.txt_H労施術12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(820, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(130, 23)
        Me.Label24.TabIndex = 148
        Me.Label24.Text = "（単位：円）"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(20, 6)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(200, 23)
        Me.Label25.TabIndex = 149
        Me.Label25.Text = "【一般】"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(20, 32)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 23)
        Me.Label26.TabIndex = 150
        Me.Label26.Text = "部位数"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(130, 32)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(105, 23)
        Me.Label27.TabIndex = 151
        Me.Label27.Text = "初回料金"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(245, 32)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(105, 23)
        Me.Label28.TabIndex = 152
        Me.Label28.Text = "通所"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(360, 32)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(105, 23)
        Me.Label29.TabIndex = 153
        Me.Label29.Text = "訪問1"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(475, 32)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(105, 23)
        Me.Label30.TabIndex = 154
        Me.Label30.Text = "訪問2"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(590, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(105, 23)
        Me.Label31.TabIndex = 155
        Me.Label31.Text = "訪問3"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(705, 32)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(105, 23)
        Me.Label32.TabIndex = 156
        Me.Label32.Text = "訪問4"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(20, 58)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 23)
        Me.Label33.TabIndex = 157
        Me.Label33.Text = "1部位"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M施術0
        '
        Me.txt_M施術0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術0.Location = New System.Drawing.Point(130, 58)
        Me.txt_M施術0.MaxLength = 7
        Me.txt_M施術0.Name = "txt_M施術0"
        Me.txt_M施術0.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術0.TabIndex = 158
        Me.txt_M施術0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術1
        '
        Me.txt_M施術1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術1.Location = New System.Drawing.Point(245, 58)
        Me.txt_M施術1.MaxLength = 7
        Me.txt_M施術1.Name = "txt_M施術1"
        Me.txt_M施術1.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術1.TabIndex = 159
        Me.txt_M施術1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術2
        '
        Me.txt_M施術2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術2.Location = New System.Drawing.Point(360, 58)
        Me.txt_M施術2.MaxLength = 7
        Me.txt_M施術2.Name = "txt_M施術2"
        Me.txt_M施術2.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術2.TabIndex = 160
        Me.txt_M施術2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術3
        '
        Me.txt_M施術3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術3.Location = New System.Drawing.Point(475, 58)
        Me.txt_M施術3.MaxLength = 7
        Me.txt_M施術3.Name = "txt_M施術3"
        Me.txt_M施術3.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術3.TabIndex = 161
        Me.txt_M施術3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術4
        '
        Me.txt_M施術4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術4.Location = New System.Drawing.Point(590, 58)
        Me.txt_M施術4.MaxLength = 7
        Me.txt_M施術4.Name = "txt_M施術4"
        Me.txt_M施術4.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術4.TabIndex = 162
        Me.txt_M施術4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術5
        '
        Me.txt_M施術5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術5.Location = New System.Drawing.Point(705, 58)
        Me.txt_M施術5.MaxLength = 7
        Me.txt_M施術5.Name = "txt_M施術5"
        Me.txt_M施術5.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術5.TabIndex = 163
        Me.txt_M施術5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(20, 85)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 23)
        Me.Label34.TabIndex = 164
        Me.Label34.Text = "2部位"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M施術6
        '
        Me.txt_M施術6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術6.Location = New System.Drawing.Point(130, 85)
        Me.txt_M施術6.MaxLength = 7
        Me.txt_M施術6.Name = "txt_M施術6"
        Me.txt_M施術6.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術6.TabIndex = 165
        Me.txt_M施術6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術7
        '
        Me.txt_M施術7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術7.Location = New System.Drawing.Point(245, 85)
        Me.txt_M施術7.MaxLength = 7
        Me.txt_M施術7.Name = "txt_M施術7"
        Me.txt_M施術7.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術7.TabIndex = 166
        Me.txt_M施術7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術8
        '
        Me.txt_M施術8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術8.Location = New System.Drawing.Point(360, 85)
        Me.txt_M施術8.MaxLength = 7
        Me.txt_M施術8.Name = "txt_M施術8"
        Me.txt_M施術8.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術8.TabIndex = 167
        Me.txt_M施術8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術9
        '
        Me.txt_M施術9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術9.Location = New System.Drawing.Point(475, 85)
        Me.txt_M施術9.MaxLength = 7
        Me.txt_M施術9.Name = "txt_M施術9"
        Me.txt_M施術9.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術9.TabIndex = 168
        Me.txt_M施術9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術10
        '
        Me.txt_M施術10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術10.Location = New System.Drawing.Point(590, 85)
        Me.txt_M施術10.MaxLength = 7
        Me.txt_M施術10.Name = "txt_M施術10"
        Me.txt_M施術10.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術10.TabIndex = 169
        Me.txt_M施術10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術11
        '
        Me.txt_M施術11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術11.Location = New System.Drawing.Point(705, 85)
        Me.txt_M施術11.MaxLength = 7
        Me.txt_M施術11.Name = "txt_M施術11"
        Me.txt_M施術11.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術11.TabIndex = 170
        Me.txt_M施術11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(20, 112)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 23)
        Me.Label35.TabIndex = 171
        Me.Label35.Text = "3部位"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M施術12
        '
        Me.txt_M施術12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術12.Location = New System.Drawing.Point(130, 112)
        Me.txt_M施術12.MaxLength = 7
        Me.txt_M施術12.Name = "txt_M施術12"
        Me.txt_M施術12.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術12.TabIndex = 172
        Me.txt_M施術12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術13
        '
        Me.txt_M施術13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術13.Location = New System.Drawing.Point(245, 112)
        Me.txt_M施術13.MaxLength = 7
        Me.txt_M施術13.Name = "txt_M施術13"
        Me.txt_M施術13.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術13.TabIndex = 173
        Me.txt_M施術13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術14
        '
        Me.txt_M施術14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術14.Location = New System.Drawing.Point(360, 112)
        Me.txt_M施術14.MaxLength = 7
        Me.txt_M施術14.Name = "txt_M施術14"
        Me.txt_M施術14.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術14.TabIndex = 174
        Me.txt_M施術14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術15
        '
        Me.txt_M施術15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術15.Location = New System.Drawing.Point(475, 112)
        Me.txt_M施術15.MaxLength = 7
        Me.txt_M施術15.Name = "txt_M施術15"
        Me.txt_M施術15.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術15.TabIndex = 175
        Me.txt_M施術15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術16
        '
        Me.txt_M施術16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術16.Location = New System.Drawing.Point(590, 112)
        Me.txt_M施術16.MaxLength = 7
        Me.txt_M施術16.Name = "txt_M施術16"
        Me.txt_M施術16.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術16.TabIndex = 176
        Me.txt_M施術16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術17
        '
        Me.txt_M施術17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術17.Location = New System.Drawing.Point(705, 112)
        Me.txt_M施術17.MaxLength = 7
        Me.txt_M施術17.Name = "txt_M施術17"
        Me.txt_M施術17.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術17.TabIndex = 177
        Me.txt_M施術17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(20, 139)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 23)
        Me.Label36.TabIndex = 178
        Me.Label36.Text = "4部位"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M施術18
        '
        Me.txt_M施術18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術18.Location = New System.Drawing.Point(130, 139)
        Me.txt_M施術18.MaxLength = 7
        Me.txt_M施術18.Name = "txt_M施術18"
        Me.txt_M施術18.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術18.TabIndex = 179
        Me.txt_M施術18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術19
        '
        Me.txt_M施術19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術19.Location = New System.Drawing.Point(245, 139)
        Me.txt_M施術19.MaxLength = 7
        Me.txt_M施術19.Name = "txt_M施術19"
        Me.txt_M施術19.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術19.TabIndex = 180
        Me.txt_M施術19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術20
        '
        Me.txt_M施術20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術20.Location = New System.Drawing.Point(360, 139)
        Me.txt_M施術20.MaxLength = 7
        Me.txt_M施術20.Name = "txt_M施術20"
        Me.txt_M施術20.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術20.TabIndex = 181
        Me.txt_M施術20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術21
        '
        Me.txt_M施術21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術21.Location = New System.Drawing.Point(475, 139)
        Me.txt_M施術21.MaxLength = 7
        Me.txt_M施術21.Name = "txt_M施術21"
        Me.txt_M施術21.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術21.TabIndex = 182
        Me.txt_M施術21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術22
        '
        Me.txt_M施術22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術22.Location = New System.Drawing.Point(590, 139)
        Me.txt_M施術22.MaxLength = 7
        Me.txt_M施術22.Name = "txt_M施術22"
        Me.txt_M施術22.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術22.TabIndex = 183
        Me.txt_M施術22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術23
        '
        Me.txt_M施術23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術23.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術23.Location = New System.Drawing.Point(705, 139)
        Me.txt_M施術23.MaxLength = 7
        Me.txt_M施術23.Name = "txt_M施術23"
        Me.txt_M施術23.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術23.TabIndex = 184
        Me.txt_M施術23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(20, 166)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 23)
        Me.Label37.TabIndex = 185
        Me.Label37.Text = "5部位"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M施術24
        '
        Me.txt_M施術24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術24.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術24.Location = New System.Drawing.Point(130, 166)
        Me.txt_M施術24.MaxLength = 7
        Me.txt_M施術24.Name = "txt_M施術24"
        Me.txt_M施術24.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術24.TabIndex = 186
        Me.txt_M施術24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術25
        '
        Me.txt_M施術25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術25.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術25.Location = New System.Drawing.Point(245, 166)
        Me.txt_M施術25.MaxLength = 7
        Me.txt_M施術25.Name = "txt_M施術25"
        Me.txt_M施術25.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術25.TabIndex = 187
        Me.txt_M施術25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術26
        '
        Me.txt_M施術26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術26.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術26.Location = New System.Drawing.Point(360, 166)
        Me.txt_M施術26.MaxLength = 7
        Me.txt_M施術26.Name = "txt_M施術26"
        Me.txt_M施術26.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術26.TabIndex = 188
        Me.txt_M施術26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術27
        '
        Me.txt_M施術27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術27.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術27.Location = New System.Drawing.Point(475, 166)
        Me.txt_M施術27.MaxLength = 7
        Me.txt_M施術27.Name = "txt_M施術27"
        Me.txt_M施術27.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術27.TabIndex = 189
        Me.txt_M施術27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術28
        '
        Me.txt_M施術28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術28.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術28.Location = New System.Drawing.Point(590, 166)
        Me.txt_M施術28.MaxLength = 7
        Me.txt_M施術28.Name = "txt_M施術28"
        Me.txt_M施術28.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術28.TabIndex = 190
        Me.txt_M施術28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術29
        '
        Me.txt_M施術29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術29.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術29.Location = New System.Drawing.Point(705, 166)
        Me.txt_M施術29.MaxLength = 7
        Me.txt_M施術29.Name = "txt_M施術29"
        Me.txt_M施術29.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術29.TabIndex = 191
        Me.txt_M施術29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(20, 193)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 23)
        Me.Label38.TabIndex = 192
        Me.Label38.Text = "変形徒手"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M施術30
        '
        Me.txt_M施術30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術30.Location = New System.Drawing.Point(130, 193)
        Me.txt_M施術30.MaxLength = 7
        Me.txt_M施術30.Name = "txt_M施術30"
        Me.txt_M施術30.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術30.TabIndex = 193
        Me.txt_M施術30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(250, 193)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 23)
        Me.Label39.TabIndex = 194
        Me.Label39.Text = "温罨"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M施術31
        '
        Me.txt_M施術31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術31.Location = New System.Drawing.Point(360, 193)
        Me.txt_M施術31.MaxLength = 7
        Me.txt_M施術31.Name = "txt_M施術31"
        Me.txt_M施術31.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術31.TabIndex = 195
        Me.txt_M施術31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(480, 193)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 23)
        Me.Label40.TabIndex = 196
        Me.Label40.Text = "温電"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M施術32
        '
        Me.txt_M施術32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術32.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術32.Location = New System.Drawing.Point(590, 193)
        Me.txt_M施術32.MaxLength = 7
        Me.txt_M施術32.Name = "txt_M施術32"
        Me.txt_M施術32.Size = New System.Drawing.Size(105, 23)
        Me.txt_M施術32.TabIndex = 197
        Me.txt_M施術32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(20, 226)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(200, 23)
        Me.Label41.TabIndex = 198
        Me.Label41.Text = "【労災】"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(20, 252)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(100, 23)
        Me.Label42.TabIndex = 199
        Me.Label42.Text = "部位数"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(130, 252)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(105, 23)
        Me.Label43.TabIndex = 200
        Me.Label43.Text = "初回料金"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(245, 252)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(105, 23)
        Me.Label44.TabIndex = 201
        Me.Label44.Text = "通所"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(360, 252)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(105, 23)
        Me.Label45.TabIndex = 202
        Me.Label45.Text = "訪問1"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(475, 252)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(105, 23)
        Me.Label46.TabIndex = 203
        Me.Label46.Text = "訪問2"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(590, 252)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(105, 23)
        Me.Label47.TabIndex = 204
        Me.Label47.Text = "訪問3"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(705, 252)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(105, 23)
        Me.Label48.TabIndex = 205
        Me.Label48.Text = "訪問4"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(20, 278)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(100, 23)
        Me.Label49.TabIndex = 206
        Me.Label49.Text = "1部位"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M労施術0
        '
        Me.txt_M労施術0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術0.Location = New System.Drawing.Point(130, 278)
        Me.txt_M労施術0.MaxLength = 7
        Me.txt_M労施術0.Name = "txt_M労施術0"
        Me.txt_M労施術0.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術0.TabIndex = 207
        Me.txt_M労施術0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術1
        '
        Me.txt_M労施術1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術1.Location = New System.Drawing.Point(245, 278)
        Me.txt_M労施術1.MaxLength = 7
        Me.txt_M労施術1.Name = "txt_M労施術1"
        Me.txt_M労施術1.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術1.TabIndex = 208
        Me.txt_M労施術1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術2
        '
        Me.txt_M労施術2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術2.Location = New System.Drawing.Point(360, 278)
        Me.txt_M労施術2.MaxLength = 7
        Me.txt_M労施術2.Name = "txt_M労施術2"
        Me.txt_M労施術2.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術2.TabIndex = 209
        Me.txt_M労施術2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術3
        '
        Me.txt_M労施術3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術3.Location = New System.Drawing.Point(475, 278)
        Me.txt_M労施術3.MaxLength = 7
        Me.txt_M労施術3.Name = "txt_M労施術3"
        Me.txt_M労施術3.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術3.TabIndex = 210
        Me.txt_M労施術3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術4
        '
        Me.txt_M労施術4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術4.Location = New System.Drawing.Point(590, 278)
        Me.txt_M労施術4.MaxLength = 7
        Me.txt_M労施術4.Name = "txt_M労施術4"
        Me.txt_M労施術4.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術4.TabIndex = 211
        Me.txt_M労施術4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術5
        '
        Me.txt_M労施術5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術5.Location = New System.Drawing.Point(705, 278)
        Me.txt_M労施術5.MaxLength = 7
        Me.txt_M労施術5.Name = "txt_M労施術5"
        Me.txt_M労施術5.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術5.TabIndex = 212
        Me.txt_M労施術5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(20, 305)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(100, 23)
        Me.Label50.TabIndex = 213
        Me.Label50.Text = "2部位"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M労施術6
        '
        Me.txt_M労施術6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術6.Location = New System.Drawing.Point(130, 305)
        Me.txt_M労施術6.MaxLength = 7
        Me.txt_M労施術6.Name = "txt_M労施術6"
        Me.txt_M労施術6.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術6.TabIndex = 214
        Me.txt_M労施術6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術7
        '
        Me.txt_M労施術7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術7.Location = New System.Drawing.Point(245, 305)
        Me.txt_M労施術7.MaxLength = 7
        Me.txt_M労施術7.Name = "txt_M労施術7"
        Me.txt_M労施術7.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術7.TabIndex = 215
        Me.txt_M労施術7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術8
        '
        Me.txt_M労施術8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術8.Location = New System.Drawing.Point(360, 305)
        Me.txt_M労施術8.MaxLength = 7
        Me.txt_M労施術8.Name = "txt_M労施術8"
        Me.txt_M労施術8.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術8.TabIndex = 216
        Me.txt_M労施術8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術9
        '
        Me.txt_M労施術9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術9.Location = New System.Drawing.Point(475, 305)
        Me.txt_M労施術9.MaxLength = 7
        Me.txt_M労施術9.Name = "txt_M労施術9"
        Me.txt_M労施術9.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術9.TabIndex = 217
        Me.txt_M労施術9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術10
        '
        Me.txt_M労施術10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術10.Location = New System.Drawing.Point(590, 305)
        Me.txt_M労施術10.MaxLength = 7
        Me.txt_M労施術10.Name = "txt_M労施術10"
        Me.txt_M労施術10.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術10.TabIndex = 218
        Me.txt_M労施術10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術11
        '
        Me.txt_M労施術11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術11.Location = New System.Drawing.Point(705, 305)
        Me.txt_M労施術11.MaxLength = 7
        Me.txt_M労施術11.Name = "txt_M労施術11"
        Me.txt_M労施術11.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術11.TabIndex = 219
        Me.txt_M労施術11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(20, 332)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(100, 23)
        Me.Label51.TabIndex = 220
        Me.Label51.Text = "3部位"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M労施術12
        '
        Me.txt_M労施術12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術12.Location = New System.Drawing.Point(130, 332)
        Me.txt_M労施術12.MaxLength = 7
        Me.txt_M労施術12.Name = "txt_M労施術12"
        Me.txt_M労施術12.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術12.TabIndex = 221
        Me.txt_M労施術12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術13
        '
        Me.txt_M労施術13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術13.Location = New System.Drawing.Point(245, 332)
        Me.txt_M労施術13.MaxLength = 7
        Me.txt_M労施術13.Name = "txt_M労施術13"
        Me.txt_M労施術13.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術13.TabIndex = 222
        Me.txt_M労施術13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術14
        '
        Me.txt_M労施術14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術14.Location = New System.Drawing.Point(360, 332)
        Me.txt_M労施術14.MaxLength = 7
        Me.txt_M労施術14.Name = "txt_M労施術14"
        Me.txt_M労施術14.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術14.TabIndex = 223
        Me.txt_M労施術14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術15
        '
        Me.txt_M労施術15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術15.Location = New System.Drawing.Point(475, 332)
        Me.txt_M労施術15.MaxLength = 7
        Me.txt_M労施術15.Name = "txt_M労施術15"
        Me.txt_M労施術15.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術15.TabIndex = 224
        Me.txt_M労施術15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術16
        '
        Me.txt_M労施術16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術16.Location = New System.Drawing.Point(590, 332)
        Me.txt_M労施術16.MaxLength = 7
        Me.txt_M労施術16.Name = "txt_M労施術16"
        Me.txt_M労施術16.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術16.TabIndex = 225
        Me.txt_M労施術16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術17
        '
        Me.txt_M労施術17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術17.Location = New System.Drawing.Point(705, 332)
        Me.txt_M労施術17.MaxLength = 7
        Me.txt_M労施術17.Name = "txt_M労施術17"
        Me.txt_M労施術17.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術17.TabIndex = 226
        Me.txt_M労施術17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(20, 359)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(100, 23)
        Me.Label52.TabIndex = 227
        Me.Label52.Text = "4部位"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M労施術18
        '
        Me.txt_M労施術18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術18.Location = New System.Drawing.Point(130, 359)
        Me.txt_M労施術18.MaxLength = 7
        Me.txt_M労施術18.Name = "txt_M労施術18"
        Me.txt_M労施術18.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術18.TabIndex = 228
        Me.txt_M労施術18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術19
        '
        Me.txt_M労施術19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術19.Location = New System.Drawing.Point(245, 359)
        Me.txt_M労施術19.MaxLength = 7
        Me.txt_M労施術19.Name = "txt_M労施術19"
        Me.txt_M労施術19.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術19.TabIndex = 229
        Me.txt_M労施術19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術20
        '
        Me.txt_M労施術20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術20.Location = New System.Drawing.Point(360, 359)
        Me.txt_M労施術20.MaxLength = 7
        Me.txt_M労施術20.Name = "txt_M労施術20"
        Me.txt_M労施術20.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術20.TabIndex = 230
        Me.txt_M労施術20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術21
        '
        Me.txt_M労施術21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術21.Location = New System.Drawing.Point(475, 359)
        Me.txt_M労施術21.MaxLength = 7
        Me.txt_M労施術21.Name = "txt_M労施術21"
        Me.txt_M労施術21.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術21.TabIndex = 231
        Me.txt_M労施術21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術22
        '
        Me.txt_M労施術22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術22.Location = New System.Drawing.Point(590, 359)
        Me.txt_M労施術22.MaxLength = 7
        Me.txt_M労施術22.Name = "txt_M労施術22"
        Me.txt_M労施術22.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術22.TabIndex = 232
        Me.txt_M労施術22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術23
        '
        Me.txt_M労施術23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術23.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術23.Location = New System.Drawing.Point(705, 359)
        Me.txt_M労施術23.MaxLength = 7
        Me.txt_M労施術23.Name = "txt_M労施術23"
        Me.txt_M労施術23.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術23.TabIndex = 233
        Me.txt_M労施術23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(20, 386)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(100, 23)
        Me.Label53.TabIndex = 234
        Me.Label53.Text = "5部位"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M労施術24
        '
        Me.txt_M労施術24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術24.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術24.Location = New System.Drawing.Point(130, 386)
        Me.txt_M労施術24.MaxLength = 7
        Me.txt_M労施術24.Name = "txt_M労施術24"
        Me.txt_M労施術24.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術24.TabIndex = 235
        Me.txt_M労施術24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術25
        '
        Me.txt_M労施術25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術25.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術25.Location = New System.Drawing.Point(245, 386)
        Me.txt_M労施術25.MaxLength = 7
        Me.txt_M労施術25.Name = "txt_M労施術25"
        Me.txt_M労施術25.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術25.TabIndex = 236
        Me.txt_M労施術25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術26
        '
        Me.txt_M労施術26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術26.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術26.Location = New System.Drawing.Point(360, 386)
        Me.txt_M労施術26.MaxLength = 7
        Me.txt_M労施術26.Name = "txt_M労施術26"
        Me.txt_M労施術26.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術26.TabIndex = 237
        Me.txt_M労施術26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術27
        '
        Me.txt_M労施術27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術27.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術27.Location = New System.Drawing.Point(475, 386)
        Me.txt_M労施術27.MaxLength = 7
        Me.txt_M労施術27.Name = "txt_M労施術27"
        Me.txt_M労施術27.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術27.TabIndex = 238
        Me.txt_M労施術27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術28
        '
        Me.txt_M労施術28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術28.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術28.Location = New System.Drawing.Point(590, 386)
        Me.txt_M労施術28.MaxLength = 7
        Me.txt_M労施術28.Name = "txt_M労施術28"
        Me.txt_M労施術28.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術28.TabIndex = 239
        Me.txt_M労施術28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術29
        '
        Me.txt_M労施術29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術29.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術29.Location = New System.Drawing.Point(705, 386)
        Me.txt_M労施術29.MaxLength = 7
        Me.txt_M労施術29.Name = "txt_M労施術29"
        Me.txt_M労施術29.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術29.TabIndex = 240
        Me.txt_M労施術29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(20, 413)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(100, 23)
        Me.Label54.TabIndex = 241
        Me.Label54.Text = "変形徒手"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M労施術30
        '
        Me.txt_M労施術30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術30.Location = New System.Drawing.Point(130, 413)
        Me.txt_M労施術30.MaxLength = 7
        Me.txt_M労施術30.Name = "txt_M労施術30"
        Me.txt_M労施術30.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術30.TabIndex = 242
        Me.txt_M労施術30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(250, 413)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(100, 23)
        Me.Label55.TabIndex = 243
        Me.Label55.Text = "温罨"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M労施術31
        '
        Me.txt_M労施術31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術31.Location = New System.Drawing.Point(360, 413)
        Me.txt_M労施術31.MaxLength = 7
        Me.txt_M労施術31.Name = "txt_M労施術31"
        Me.txt_M労施術31.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術31.TabIndex = 244
        Me.txt_M労施術31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(480, 413)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(100, 23)
        Me.Label56.TabIndex = 245
        Me.Label56.Text = "温電"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_M労施術32
        '
        Me.txt_M労施術32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術32.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術32.Location = New System.Drawing.Point(590, 413)
        Me.txt_M労施術32.MaxLength = 7
        Me.txt_M労施術32.Name = "txt_M労施術32"
        Me.txt_M労施術32.Size = New System.Drawing.Size(105, 23)
        Me.txt_M労施術32.TabIndex = 246
        Me.txt_M労施術32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(820, 6)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(130, 23)
        Me.Label58.TabIndex = 247
        Me.Label58.Text = "（単位：円）"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(20, 10)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(200, 23)
        Me.Label59.TabIndex = 248
        Me.Label59.Text = "【一般】"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(60, 40)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(100, 23)
        Me.Label60.TabIndex = 249
        Me.Label60.Text = "開始距離"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(200, 40)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(100, 23)
        Me.Label61.TabIndex = 250
        Me.Label61.Text = "終了距離"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(340, 40)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(110, 23)
        Me.Label62.TabIndex = 251
        Me.Label62.Text = "往療料金"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_開始0
        '
        Me.lbl_開始0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_開始0.Location = New System.Drawing.Point(60, 68)
        Me.lbl_開始0.Name = "lbl_開始0"
        Me.lbl_開始0.Size = New System.Drawing.Size(100, 23)
        Me.lbl_開始0.TabIndex = 252
        Me.lbl_開始0.Text = ""
        Me.lbl_開始0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(165, 68)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(30, 23)
        Me.Label63.TabIndex = 253
        Me.Label63.Text = "～"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_終了0
        '
        Me.lbl_終了0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_終了0.Location = New System.Drawing.Point(200, 68)
        Me.lbl_終了0.Name = "lbl_終了0"
        Me.lbl_終了0.Size = New System.Drawing.Size(100, 23)
        Me.lbl_終了0.TabIndex = 254
        Me.lbl_終了0.Text = ""
        Me.lbl_終了0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(305, 68)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(30, 23)
        Me.Label64.TabIndex = 255
        Me.Label64.Text = "km"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_往療0
        '
        Me.txt_往療0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_往療0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_往療0.Location = New System.Drawing.Point(340, 68)
        Me.txt_往療0.MaxLength = 7
        Me.txt_往療0.Name = "txt_往療0"
        Me.txt_往療0.Size = New System.Drawing.Size(110, 23)
        Me.txt_往療0.TabIndex = 256
        Me.txt_往療0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(455, 68)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(30, 23)
        Me.Label65.TabIndex = 257
        Me.Label65.Text = "円"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_開始1
        '
        Me.lbl_開始1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_開始1.Location = New System.Drawing.Point(60, 98)
        Me.lbl_開始1.Name = "lbl_開始1"
        Me.lbl_開始1.Size = New System.Drawing.Size(100, 23)
        Me.lbl_開始1.TabIndex = 258
        Me.lbl_開始1.Text = ""
        Me.lbl_開始1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(165, 98)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(30, 23)
        Me.Label66.TabIndex = 259
        Me.Label66.Text = "～"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_終了1
        '
        Me.lbl_終了1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_終了1.Location = New System.Drawing.Point(200, 98)
        Me.lbl_終了1.Name = "lbl_終了1"
        Me.lbl_終了1.Size = New System.Drawing.Size(100, 23)
        Me.lbl_終了1.TabIndex = 260
        Me.lbl_終了1.Text = ""
        Me.lbl_終了1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(305, 98)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(30, 23)
        Me.Label67.TabIndex = 261
        Me.Label67.Text = "km"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_往療1
        '
        Me.txt_往療1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_往療1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_往療1.Location = New System.Drawing.Point(340, 98)
        Me.txt_往療1.MaxLength = 7
        Me.txt_往療1.Name = "txt_往療1"
        Me.txt_往療1.Size = New System.Drawing.Size(110, 23)
        Me.txt_往療1.TabIndex = 262
        Me.txt_往療1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(455, 98)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(30, 23)
        Me.Label68.TabIndex = 263
        Me.Label68.Text = "円"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(180, 128)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(150, 23)
        Me.Label69.TabIndex = 264
        Me.Label69.Text = "特別地域加算"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_往療2
        '
        Me.txt_往療2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_往療2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_往療2.Location = New System.Drawing.Point(340, 128)
        Me.txt_往療2.MaxLength = 7
        Me.txt_往療2.Name = "txt_往療2"
        Me.txt_往療2.Size = New System.Drawing.Size(110, 23)
        Me.txt_往療2.TabIndex = 265
        Me.txt_往療2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(455, 128)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 23)
        Me.Label70.TabIndex = 266
        Me.Label70.Text = "円"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(20, 215)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(200, 23)
        Me.Label71.TabIndex = 267
        Me.Label71.Text = "【労災】"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(60, 245)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(100, 23)
        Me.Label72.TabIndex = 268
        Me.Label72.Text = "開始距離"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(200, 245)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(100, 23)
        Me.Label73.TabIndex = 269
        Me.Label73.Text = "終了距離"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(340, 245)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(110, 23)
        Me.Label74.TabIndex = 270
        Me.Label74.Text = "往療料金"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_労開始0
        '
        Me.lbl_労開始0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_労開始0.Location = New System.Drawing.Point(60, 273)
        Me.lbl_労開始0.Name = "lbl_労開始0"
        Me.lbl_労開始0.Size = New System.Drawing.Size(100, 23)
        Me.lbl_労開始0.TabIndex = 271
        Me.lbl_労開始0.Text = ""
        Me.lbl_労開始0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(165, 273)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(30, 23)
        Me.Label75.TabIndex = 272
        Me.Label75.Text = "～"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_労終了0
        '
        Me.lbl_労終了0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_労終了0.Location = New System.Drawing.Point(200, 273)
        Me.lbl_労終了0.Name = "lbl_労終了0"
        Me.lbl_労終了0.Size = New System.Drawing.Size(100, 23)
        Me.lbl_労終了0.TabIndex = 273
        Me.lbl_労終了0.Text = ""
        Me.lbl_労終了0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(305, 273)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(30, 23)
        Me.Label76.TabIndex = 274
        Me.Label76.Text = "km"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_労往療0
        '
        Me.txt_労往療0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_労往療0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_労往療0.Location = New System.Drawing.Point(340, 273)
        Me.txt_労往療0.MaxLength = 7
        Me.txt_労往療0.Name = "txt_労往療0"
        Me.txt_労往療0.Size = New System.Drawing.Size(110, 23)
        Me.txt_労往療0.TabIndex = 275
        Me.txt_労往療0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(455, 273)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(30, 23)
        Me.Label77.TabIndex = 276
        Me.Label77.Text = "円"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_労開始1
        '
        Me.lbl_労開始1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_労開始1.Location = New System.Drawing.Point(60, 303)
        Me.lbl_労開始1.Name = "lbl_労開始1"
        Me.lbl_労開始1.Size = New System.Drawing.Size(100, 23)
        Me.lbl_労開始1.TabIndex = 277
        Me.lbl_労開始1.Text = ""
        Me.lbl_労開始1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(165, 303)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(30, 23)
        Me.Label78.TabIndex = 278
        Me.Label78.Text = "～"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_労終了1
        '
        Me.lbl_労終了1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_労終了1.Location = New System.Drawing.Point(200, 303)
        Me.lbl_労終了1.Name = "lbl_労終了1"
        Me.lbl_労終了1.Size = New System.Drawing.Size(100, 23)
        Me.lbl_労終了1.TabIndex = 279
        Me.lbl_労終了1.Text = ""
        Me.lbl_労終了1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(305, 303)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(30, 23)
        Me.Label79.TabIndex = 280
        Me.Label79.Text = "km"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_労往療1
        '
        Me.txt_労往療1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_労往療1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_労往療1.Location = New System.Drawing.Point(340, 303)
        Me.txt_労往療1.MaxLength = 7
        Me.txt_労往療1.Name = "txt_労往療1"
        Me.txt_労往療1.Size = New System.Drawing.Size(110, 23)
        Me.txt_労往療1.TabIndex = 281
        Me.txt_労往療1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(455, 303)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(30, 23)
        Me.Label80.TabIndex = 282
        Me.Label80.Text = "円"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(180, 333)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(150, 23)
        Me.Label81.TabIndex = 283
        Me.Label81.Text = "特別地域加算"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_労往療2
        '
        Me.txt_労往療2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_労往療2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_労往療2.Location = New System.Drawing.Point(340, 333)
        Me.txt_労往療2.MaxLength = 7
        Me.txt_労往療2.Name = "txt_労往療2"
        Me.txt_労往療2.Size = New System.Drawing.Size(110, 23)
        Me.txt_労往療2.TabIndex = 284
        Me.txt_労往療2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(455, 333)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(30, 23)
        Me.Label139.TabIndex = 285
        Me.Label139.Text = "円"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(820, 10)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(130, 23)
        Me.Label145.TabIndex = 286
        Me.Label145.Text = "（単位：円）"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(20, 562)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(150, 23)
        Me.Label161.TabIndex = 287
        Me.Label161.Text = "施術報告書交付料"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_交付料
        '
        Me.txt_交付料.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_交付料.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_交付料.Location = New System.Drawing.Point(175, 562)
        Me.txt_交付料.MaxLength = 7
        Me.txt_交付料.Name = "txt_交付料"
        Me.txt_交付料.Size = New System.Drawing.Size(90, 23)
        Me.txt_交付料.TabIndex = 288
        Me.txt_交付料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(270, 562)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(30, 23)
        Me.Label162.TabIndex = 289
        Me.Label162.Text = "円"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.Location = New System.Drawing.Point(340, 562)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(150, 23)
        Me.Label163.TabIndex = 290
        Me.Label163.Text = "保険請求端数処理"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Me.Label164.Location = New System.Drawing.Point(495, 562)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(70, 23)
        Me.Label164.TabIndex = 291
        Me.Label164.Text = "1日計算"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'comb_端数日
        '
        Me.comb_端数日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comb_端数日.Items.AddRange(New Object() {"切捨", "切上", "四捨五入"})
        Me.comb_端数日.Location = New System.Drawing.Point(570, 560)
        Me.comb_端数日.Name = "comb_端数日"
        Me.comb_端数日.Size = New System.Drawing.Size(110, 24)
        Me.comb_端数日.TabIndex = 292
        '
        'Label165
        '
        Me.Label165.Location = New System.Drawing.Point(700, 562)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(70, 23)
        Me.Label165.TabIndex = 293
        Me.Label165.Text = "月計算"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'comb_端数月
        '
        Me.comb_端数月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comb_端数月.Items.AddRange(New Object() {"切捨", "切上", "四捨五入"})
        Me.comb_端数月.Location = New System.Drawing.Point(775, 560)
        Me.comb_端数月.Name = "comb_端数月"
        Me.comb_端数月.Size = New System.Drawing.Size(110, 24)
        Me.comb_端数月.TabIndex = 294
        '
        'M料金参照
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 642)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.txt_交付料)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.comb_端数日)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.comb_端数月)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.StatusStrip)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "M料金参照"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "料金参照"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.Tab_鍼灸.ResumeLayout(False)
        Me.Tab_マッサージ.ResumeLayout(False)
        Me.Tab_往療.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub



    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusBarLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Btn_ESC As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents Tab_鍼灸 As System.Windows.Forms.TabPage
    Friend WithEvents Tab_マッサージ As System.Windows.Forms.TabPage
    Friend WithEvents Tab_往療 As System.Windows.Forms.TabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents lbl_開始1 As System.Windows.Forms.Label
    Friend WithEvents lbl_開始0 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_終了1 As System.Windows.Forms.Label
    Friend WithEvents lbl_終了0 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents lbl_労開始1 As System.Windows.Forms.Label
    Friend WithEvents lbl_労開始0 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents lbl_労終了1 As System.Windows.Forms.Label
    Friend WithEvents lbl_労終了0 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Btn_F12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lbl_当月度 As System.Windows.Forms.ToolStripLabel

    Private Ctrl_M施術 As System.Windows.Forms.TextBox()
    Private Ctrl_M労施術 As System.Windows.Forms.TextBox()
    Private Ctrl_H施術 As System.Windows.Forms.TextBox()
    Private Ctrl_H労施術 As System.Windows.Forms.TextBox()
    Private Ctrl_O開始 As System.Windows.Forms.Label()
    Private Ctrl_O終了 As System.Windows.Forms.Label()
    Private Ctrl_O料金 As System.Windows.Forms.TextBox()
    Private Ctrl_O労開始 As System.Windows.Forms.Label()
    Private Ctrl_O労終了 As System.Windows.Forms.Label()
    Private Ctrl_O労料金 As System.Windows.Forms.TextBox()
End Class
