<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 従事施術者Dialog
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(従事施術者Dialog))
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.施術者名4 = New System.Windows.Forms.TextBox()
        Me.施術者名3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.施術者名2 = New System.Windows.Forms.TextBox()
        Me.施術者名5 = New System.Windows.Forms.TextBox()
        Me.施術者名1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_行0 = New System.Windows.Forms.Label()
        Me.lbl_行01 = New System.Windows.Forms.Label()
        Me.lbl_行02 = New System.Windows.Forms.Label()
        Me.lbl_行03 = New System.Windows.Forms.Label()
        Me.lbl_行04 = New System.Windows.Forms.Label()
        Me.lbl_行05 = New System.Windows.Forms.Label()
        Me.lbl_行06 = New System.Windows.Forms.Label()
        Me.lbl_行07 = New System.Windows.Forms.Label()
        Me.施術者名8 = New System.Windows.Forms.TextBox()
        Me.施術者名6 = New System.Windows.Forms.TextBox()
        Me.施術者名7 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.略称4 = New System.Windows.Forms.TextBox()
        Me.略称3 = New System.Windows.Forms.TextBox()
        Me.略称2 = New System.Windows.Forms.TextBox()
        Me.略称5 = New System.Windows.Forms.TextBox()
        Me.略称1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.略称8 = New System.Windows.Forms.TextBox()
        Me.略称6 = New System.Windows.Forms.TextBox()
        Me.略称7 = New System.Windows.Forms.TextBox()
        Me.略称0 = New System.Windows.Forms.TextBox()
        Me.施術者名0 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.DarkCyan
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(395, 40)
        Me.ToolStrip見出.TabIndex = 20
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(210, 37)
        Me.ToolStripLabel1.Text = "従事する施術者"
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
        Me.Btn_ESC.Size = New System.Drawing.Size(79, 37)
        Me.Btn_ESC.Text = "戻 　る"
        Me.Btn_ESC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        '施術者名4
        '
        Me.施術者名4.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名4.Location = New System.Drawing.Point(84, 230)
        Me.施術者名4.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.施術者名4.MaxLength = 0
        Me.施術者名4.Name = "施術者名4"
        Me.施術者名4.Size = New System.Drawing.Size(207, 26)
        Me.施術者名4.TabIndex = 8
        Me.施術者名4.WordWrap = False
        '
        '施術者名3
        '
        Me.施術者名3.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名3.Location = New System.Drawing.Point(84, 205)
        Me.施術者名3.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.施術者名3.MaxLength = 0
        Me.施術者名3.Name = "施術者名3"
        Me.施術者名3.Size = New System.Drawing.Size(207, 26)
        Me.施術者名3.TabIndex = 6
        Me.施術者名3.WordWrap = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.DarkCyan
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(33, 100)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 28)
        Me.Label4.TabIndex = 224
        Me.Label4.Text = "No"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        '施術者名2
        '
        Me.施術者名2.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名2.Location = New System.Drawing.Point(84, 180)
        Me.施術者名2.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.施術者名2.MaxLength = 0
        Me.施術者名2.Name = "施術者名2"
        Me.施術者名2.Size = New System.Drawing.Size(207, 26)
        Me.施術者名2.TabIndex = 4
        Me.施術者名2.WordWrap = False
        '
        '施術者名5
        '
        Me.施術者名5.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名5.Location = New System.Drawing.Point(84, 257)
        Me.施術者名5.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.施術者名5.MaxLength = 0
        Me.施術者名5.Name = "施術者名5"
        Me.施術者名5.Size = New System.Drawing.Size(207, 26)
        Me.施術者名5.TabIndex = 10
        Me.施術者名5.WordWrap = False
        '
        '施術者名1
        '
        Me.施術者名1.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名1.Location = New System.Drawing.Point(84, 155)
        Me.施術者名1.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.施術者名1.MaxLength = 0
        Me.施術者名1.Name = "施術者名1"
        Me.施術者名1.Size = New System.Drawing.Size(207, 26)
        Me.施術者名1.TabIndex = 2
        Me.施術者名1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkCyan
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(85, 100)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(205, 28)
        Me.Label1.TabIndex = 223
        Me.Label1.Text = "施術者名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'lbl_行0
        '
        Me.lbl_行0.BackColor = System.Drawing.Color.DarkCyan
        Me.lbl_行0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行0.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行0.ForeColor = System.Drawing.Color.White
        Me.lbl_行0.Location = New System.Drawing.Point(33, 130)
        Me.lbl_行0.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行0.Name = "lbl_行0"
        Me.lbl_行0.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行0.TabIndex = 225
        Me.lbl_行0.Text = "1"
        Me.lbl_行0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行0.UseCompatibleTextRendering = True
        '
        'lbl_行01
        '
        Me.lbl_行01.BackColor = System.Drawing.Color.DarkCyan
        Me.lbl_行01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行01.ForeColor = System.Drawing.Color.White
        Me.lbl_行01.Location = New System.Drawing.Point(33, 156)
        Me.lbl_行01.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行01.Name = "lbl_行01"
        Me.lbl_行01.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行01.TabIndex = 226
        Me.lbl_行01.Text = "2"
        Me.lbl_行01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行01.UseCompatibleTextRendering = True
        '
        'lbl_行02
        '
        Me.lbl_行02.BackColor = System.Drawing.Color.DarkCyan
        Me.lbl_行02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行02.ForeColor = System.Drawing.Color.White
        Me.lbl_行02.Location = New System.Drawing.Point(33, 181)
        Me.lbl_行02.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行02.Name = "lbl_行02"
        Me.lbl_行02.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行02.TabIndex = 227
        Me.lbl_行02.Text = "3"
        Me.lbl_行02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行02.UseCompatibleTextRendering = True
        '
        'lbl_行03
        '
        Me.lbl_行03.BackColor = System.Drawing.Color.DarkCyan
        Me.lbl_行03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行03.ForeColor = System.Drawing.Color.White
        Me.lbl_行03.Location = New System.Drawing.Point(33, 206)
        Me.lbl_行03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行03.Name = "lbl_行03"
        Me.lbl_行03.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行03.TabIndex = 228
        Me.lbl_行03.Text = "4"
        Me.lbl_行03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行03.UseCompatibleTextRendering = True
        '
        'lbl_行04
        '
        Me.lbl_行04.BackColor = System.Drawing.Color.DarkCyan
        Me.lbl_行04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行04.ForeColor = System.Drawing.Color.White
        Me.lbl_行04.Location = New System.Drawing.Point(33, 231)
        Me.lbl_行04.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行04.Name = "lbl_行04"
        Me.lbl_行04.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行04.TabIndex = 229
        Me.lbl_行04.Text = "5"
        Me.lbl_行04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行04.UseCompatibleTextRendering = True
        '
        'lbl_行05
        '
        Me.lbl_行05.BackColor = System.Drawing.Color.DarkCyan
        Me.lbl_行05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行05.ForeColor = System.Drawing.Color.White
        Me.lbl_行05.Location = New System.Drawing.Point(33, 258)
        Me.lbl_行05.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行05.Name = "lbl_行05"
        Me.lbl_行05.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行05.TabIndex = 230
        Me.lbl_行05.Text = "6"
        Me.lbl_行05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行05.UseCompatibleTextRendering = True
        '
        'lbl_行06
        '
        Me.lbl_行06.BackColor = System.Drawing.Color.DarkCyan
        Me.lbl_行06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行06.ForeColor = System.Drawing.Color.White
        Me.lbl_行06.Location = New System.Drawing.Point(33, 283)
        Me.lbl_行06.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行06.Name = "lbl_行06"
        Me.lbl_行06.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行06.TabIndex = 231
        Me.lbl_行06.Text = "7"
        Me.lbl_行06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行06.UseCompatibleTextRendering = True
        '
        'lbl_行07
        '
        Me.lbl_行07.BackColor = System.Drawing.Color.DarkCyan
        Me.lbl_行07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行07.ForeColor = System.Drawing.Color.White
        Me.lbl_行07.Location = New System.Drawing.Point(33, 308)
        Me.lbl_行07.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行07.Name = "lbl_行07"
        Me.lbl_行07.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行07.TabIndex = 232
        Me.lbl_行07.Text = "8"
        Me.lbl_行07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行07.UseCompatibleTextRendering = True
        '
        '施術者名8
        '
        Me.施術者名8.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名8.Location = New System.Drawing.Point(84, 332)
        Me.施術者名8.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.施術者名8.MaxLength = 0
        Me.施術者名8.Name = "施術者名8"
        Me.施術者名8.Size = New System.Drawing.Size(207, 26)
        Me.施術者名8.TabIndex = 16
        Me.施術者名8.WordWrap = False
        '
        '施術者名6
        '
        Me.施術者名6.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名6.Location = New System.Drawing.Point(84, 282)
        Me.施術者名6.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.施術者名6.MaxLength = 0
        Me.施術者名6.Name = "施術者名6"
        Me.施術者名6.Size = New System.Drawing.Size(207, 26)
        Me.施術者名6.TabIndex = 12
        Me.施術者名6.WordWrap = False
        '
        '施術者名7
        '
        Me.施術者名7.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名7.Location = New System.Drawing.Point(84, 307)
        Me.施術者名7.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.施術者名7.MaxLength = 0
        Me.施術者名7.Name = "施術者名7"
        Me.施術者名7.Size = New System.Drawing.Size(207, 26)
        Me.施術者名7.TabIndex = 14
        Me.施術者名7.WordWrap = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(34, 55)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(314, 16)
        Me.Label30.TabIndex = 682
        Me.Label30.Text = "業務に従事する施術者名を入力してください。"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(44, 364)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(319, 15)
        Me.Label2.TabIndex = 683
        Me.Label2.Text = "※入力後は「戻る」ボタンで戻り、保存して下さい。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.DarkCyan
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(33, 333)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 25)
        Me.Label6.TabIndex = 688
        Me.Label6.Text = "9"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        '略称4
        '
        Me.略称4.BackColor = System.Drawing.SystemColors.Window
        Me.略称4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.略称4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.略称4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.略称4.Location = New System.Drawing.Point(290, 230)
        Me.略称4.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.略称4.MaxLength = 0
        Me.略称4.Name = "略称4"
        Me.略称4.Size = New System.Drawing.Size(67, 26)
        Me.略称4.TabIndex = 9
        Me.略称4.WordWrap = False
        '
        '略称3
        '
        Me.略称3.BackColor = System.Drawing.SystemColors.Window
        Me.略称3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.略称3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.略称3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.略称3.Location = New System.Drawing.Point(290, 205)
        Me.略称3.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.略称3.MaxLength = 0
        Me.略称3.Name = "略称3"
        Me.略称3.Size = New System.Drawing.Size(67, 26)
        Me.略称3.TabIndex = 7
        Me.略称3.WordWrap = False
        '
        '略称2
        '
        Me.略称2.BackColor = System.Drawing.SystemColors.Window
        Me.略称2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.略称2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.略称2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.略称2.Location = New System.Drawing.Point(290, 180)
        Me.略称2.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.略称2.MaxLength = 0
        Me.略称2.Name = "略称2"
        Me.略称2.Size = New System.Drawing.Size(67, 26)
        Me.略称2.TabIndex = 5
        Me.略称2.WordWrap = False
        '
        '略称5
        '
        Me.略称5.BackColor = System.Drawing.SystemColors.Window
        Me.略称5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.略称5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.略称5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.略称5.Location = New System.Drawing.Point(290, 257)
        Me.略称5.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.略称5.MaxLength = 0
        Me.略称5.Name = "略称5"
        Me.略称5.Size = New System.Drawing.Size(67, 26)
        Me.略称5.TabIndex = 11
        Me.略称5.WordWrap = False
        '
        '略称1
        '
        Me.略称1.BackColor = System.Drawing.SystemColors.Window
        Me.略称1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.略称1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.略称1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.略称1.Location = New System.Drawing.Point(290, 155)
        Me.略称1.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.略称1.MaxLength = 0
        Me.略称1.Name = "略称1"
        Me.略称1.Size = New System.Drawing.Size(67, 26)
        Me.略称1.TabIndex = 3
        Me.略称1.WordWrap = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.DarkCyan
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(291, 100)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 28)
        Me.Label3.TabIndex = 698
        Me.Label3.Text = "略称"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        '略称8
        '
        Me.略称8.BackColor = System.Drawing.SystemColors.Window
        Me.略称8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.略称8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.略称8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.略称8.Location = New System.Drawing.Point(290, 332)
        Me.略称8.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.略称8.MaxLength = 0
        Me.略称8.Name = "略称8"
        Me.略称8.Size = New System.Drawing.Size(67, 26)
        Me.略称8.TabIndex = 17
        Me.略称8.WordWrap = False
        '
        '略称6
        '
        Me.略称6.BackColor = System.Drawing.SystemColors.Window
        Me.略称6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.略称6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.略称6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.略称6.Location = New System.Drawing.Point(290, 282)
        Me.略称6.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.略称6.MaxLength = 0
        Me.略称6.Name = "略称6"
        Me.略称6.Size = New System.Drawing.Size(67, 26)
        Me.略称6.TabIndex = 13
        Me.略称6.WordWrap = False
        '
        '略称7
        '
        Me.略称7.BackColor = System.Drawing.SystemColors.Window
        Me.略称7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.略称7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.略称7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.略称7.Location = New System.Drawing.Point(290, 307)
        Me.略称7.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.略称7.MaxLength = 0
        Me.略称7.Name = "略称7"
        Me.略称7.Size = New System.Drawing.Size(67, 26)
        Me.略称7.TabIndex = 15
        Me.略称7.WordWrap = False
        '
        '略称0
        '
        Me.略称0.BackColor = System.Drawing.SystemColors.Window
        Me.略称0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.略称0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.略称0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.略称0.Location = New System.Drawing.Point(290, 130)
        Me.略称0.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.略称0.MaxLength = 0
        Me.略称0.Name = "略称0"
        Me.略称0.Size = New System.Drawing.Size(67, 26)
        Me.略称0.TabIndex = 1
        Me.略称0.WordWrap = False
        '
        '施術者名0
        '
        Me.施術者名0.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名0.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名0.Location = New System.Drawing.Point(84, 130)
        Me.施術者名0.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.施術者名0.MaxLength = 0
        Me.施術者名0.Name = "施術者名0"
        Me.施術者名0.Size = New System.Drawing.Size(207, 26)
        Me.施術者名0.TabIndex = 0
        Me.施術者名0.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(34, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(240, 16)
        Me.Label5.TabIndex = 699
        Me.Label5.Text = "（行を空けると、空番号になります）"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '従事施術者Dialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(395, 398)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.略称0)
        Me.Controls.Add(Me.施術者名0)
        Me.Controls.Add(Me.略称4)
        Me.Controls.Add(Me.略称3)
        Me.Controls.Add(Me.略称2)
        Me.Controls.Add(Me.略称5)
        Me.Controls.Add(Me.略称1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.略称8)
        Me.Controls.Add(Me.略称6)
        Me.Controls.Add(Me.略称7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.施術者名4)
        Me.Controls.Add(Me.施術者名3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.施術者名2)
        Me.Controls.Add(Me.施術者名5)
        Me.Controls.Add(Me.施術者名1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_行0)
        Me.Controls.Add(Me.lbl_行01)
        Me.Controls.Add(Me.lbl_行02)
        Me.Controls.Add(Me.lbl_行03)
        Me.Controls.Add(Me.lbl_行04)
        Me.Controls.Add(Me.lbl_行05)
        Me.Controls.Add(Me.lbl_行06)
        Me.Controls.Add(Me.lbl_行07)
        Me.Controls.Add(Me.施術者名8)
        Me.Controls.Add(Me.施術者名6)
        Me.Controls.Add(Me.施術者名7)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "従事施術者Dialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "従事する施術者"
        Me.TopMost = True
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Btn_ESC As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 施術者名4 As System.Windows.Forms.TextBox
    Friend WithEvents 施術者名3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents 施術者名2 As System.Windows.Forms.TextBox
    Friend WithEvents 施術者名5 As System.Windows.Forms.TextBox
    Friend WithEvents 施術者名1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_行0 As System.Windows.Forms.Label
    Friend WithEvents lbl_行01 As System.Windows.Forms.Label
    Friend WithEvents lbl_行02 As System.Windows.Forms.Label
    Friend WithEvents lbl_行03 As System.Windows.Forms.Label
    Friend WithEvents lbl_行04 As System.Windows.Forms.Label
    Friend WithEvents lbl_行05 As System.Windows.Forms.Label
    Friend WithEvents lbl_行06 As System.Windows.Forms.Label
    Friend WithEvents lbl_行07 As System.Windows.Forms.Label
    Friend WithEvents 施術者名8 As System.Windows.Forms.TextBox
    Friend WithEvents 施術者名6 As System.Windows.Forms.TextBox
    Friend WithEvents 施術者名7 As System.Windows.Forms.TextBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents 略称4 As System.Windows.Forms.TextBox
    Friend WithEvents 略称3 As System.Windows.Forms.TextBox
    Friend WithEvents 略称2 As System.Windows.Forms.TextBox
    Friend WithEvents 略称5 As System.Windows.Forms.TextBox
    Friend WithEvents 略称1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 略称8 As System.Windows.Forms.TextBox
    Friend WithEvents 略称6 As System.Windows.Forms.TextBox
    Friend WithEvents 略称7 As System.Windows.Forms.TextBox
    Friend WithEvents 略称0 As System.Windows.Forms.TextBox
    Friend WithEvents 施術者名0 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
End Class
