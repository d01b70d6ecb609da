Partial Class M機関登録
    Inherits System.Windows.Forms.Form


    Public WithEvents Panel As System.Windows.Forms.Panel
    Public WithEvents 口座名義人カナ As System.Windows.Forms.TextBox
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents 口座名義人 As System.Windows.Forms.TextBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents 口座番号 As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents 支店種別 As System.Windows.Forms.ComboBox
    Public WithEvents 預金種別 As System.Windows.Forms.ComboBox
    Public WithEvents 支店名 As System.Windows.Forms.TextBox
    Public WithEvents 金融機関名 As System.Windows.Forms.TextBox
    Public WithEvents 金融機関種別 As System.Windows.Forms.ComboBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents 委任人_郵便番号 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel_委任人 As System.Windows.Forms.Panel
    Public WithEvents 委任人名 As System.Windows.Forms.TextBox
    Public WithEvents 委任人_住所 As System.Windows.Forms.TextBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Chk_委任人 As System.Windows.Forms.CheckBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents 会員番号 As System.Windows.Forms.TextBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents FAX番号 As System.Windows.Forms.TextBox
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents Btn_従事施術者 As System.Windows.Forms.Button
    Public WithEvents _Label_18 As System.Windows.Forms.Label
    Public WithEvents 県外表別2 As System.Windows.Forms.TextBox
    Public WithEvents 県外表別1 As System.Windows.Forms.TextBox
    Public WithEvents 県外機関コード2 As System.Windows.Forms.TextBox
    Public WithEvents 県外機関コード1 As System.Windows.Forms.TextBox
    Public WithEvents 県外番号2 As System.Windows.Forms.ComboBox
    Public WithEvents 県外番号1 As System.Windows.Forms.ComboBox
    Public WithEvents Label6 As System.Windows.Forms.Label
End Class
